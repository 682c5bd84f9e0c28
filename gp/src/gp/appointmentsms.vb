Imports System.Data.SqlClient
Namespace gp
Public Class appointmentsms
    ''' <summary>
    ''' Every query on this form goes through this helper's con connection. Handlers open con only
    ''' when its state is Closed, and nothing here closes it, so it stays open between clicks once
    ''' any handler has opened it.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Public fage As Age
    Public smsflag As Integer
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' Holds the command text for the template insert, update and delete. Each of those handlers
    ''' overwrites it just before building its SqlCommand.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Send status read in the Finally blocks of both send handlers. A handler sets it to 1 before
    ''' asking for confirmation, and any cancel, missing account or empty selection sets it back to
    ''' 0. A value of 1 then gives the success message and a value of 0 gives the "Cancelled" label.
    ''' </summary>
    Public stati As Integer
    ''' <summary>
    ''' Disposing on close releases the form and its controls at once. Any failure while disposing
    ''' is ignored.
    ''' </summary>
    Private Sub appointmentsms_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The form's own KeyDown sees keys typed into child controls only when KeyPreview is on.
    ''' Escape then closes the form, and any other key is ignored.
    ''' </summary>
    Private Sub appointmentsms_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Startup order: both pickers are set to today and the form is put in appointment mode. Then
    ''' the doctor combo is filled, the template combo is filled, and the grid and its total are
    ''' loaded for today.
    ''' </summary>
    Private Sub appointmentsms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' By Value: Mono's picker reads Text only in its own display format, not a date's text with its time.
            dgvaptdate.Value = System.DateTime.Now
            aptdateto.Value = System.DateTime.Now
            ' LabelWhich.Text doubles as the mode flag. btnsms and btnselectedsms send appointment
            ' wording for "appoint" and follow-up wording for "follow". Any other value makes them
            ' skip both branches.
            LabelWhich.Text = "appoint"
            Label6.Text = "Appointment Patient List"
            filldoctor()
            loadtemplate()
            ' Loads every doctor's appointments for the picker range, because no doctor filter is
            ' applied here even when filldoctor has set a default doctor.
            bindgridview()
            countrows()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the doctor combo for the logged-in user, whose name comes from MDIMain.lbluname.
    ''' With no defaultdata row, or a default of "All", the combo lists every doctor. Otherwise the
    ''' list is emptied and only the text is set, so searches filter by that one doctor. The
    ''' Function returns nothing, and any failure shows the default-doctor message.
    ''' </summary>
    Public Function filldoctor()
        Try
            Dim SDA As New SqlDataAdapter
            Dim dbDataSet As New DataSet
            Dim i As Integer
            Dim defaultdr As String

            SDA = New SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            SDA.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            dbDataSet.Clear()
            SDA.Fill(dbDataSet)
            ' A missing defaultdata row is treated the same as a stored "All". For example, zero
            ' rows gives "All", and the full doctor list is then loaded.
            defaultdr = If(dbDataSet.Tables(0).Rows.Count = 0, "All", dbDataSet.Tables(0).Rows(0)("defaultdr").ToString())
            If defaultdr = "All" Then
                SDA = New SqlDataAdapter("Select name from doctmast order by name asc", objsqlhelper.con)
                ' Without this, Fill would merge the doctmast rows into the existing table named
                ' Table. That table would keep the defaultdata rows and columns, and the loop
                ' below would read rows that have no name.
                dbDataSet.Tables.Clear()
                SDA.Fill(dbDataSet)
                Me.cmbaptdoctor.Items.Clear()
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    ' Names arrive already sorted by the query, so the combo shows them in
                    ' ascending order.
                    Me.cmbaptdoctor.Items.Add(dbDataSet.Tables(0).Rows(i)("name"))
                Next i
            Else
                Me.cmbaptdoctor.Items.Clear()
                ' Rows(0) exists on this branch because the zero-row case was turned into "All"
                ' above. The combo gets the default doctor as free text with no list items.
                cmbaptdoctor.Text = dbDataSet.Tables(0).Rows(0)("defaultdr").ToString()
            End If
            dbDataSet.Dispose()
            SDA.Dispose()
        Catch ex As Exception
            MessageBox.Show("Please check for default doctor setting")
        End Try
    End Function
    ''' <summary>
    ''' Fills the template combo with each distinct template name. Save and delete call this again
    ''' so the list matches the table after each change.
    ''' </summary>
    Sub loadtemplate()
        Try
            Dim SDA As New SqlDataAdapter
            Dim dbDataSet As New DataSet
            Dim i As Integer
            SDA = New SqlDataAdapter("select distinct name from smstemplate", objsqlhelper.con)
            dbDataSet.Clear()
            SDA.Fill(dbDataSet)
            cmbSMSTemplate.Items.Clear()
            For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                cmbSMSTemplate.Items.Add(dbDataSet.Tables(0).Rows(i)("name"))
            Next i
            dbDataSet.Dispose()
            SDA.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the grid with every appointment whose aptdate falls within the two picker dates,
    ''' newest aptid first. The result count is written to lblfollowtotal. The doctor combo is
    ''' ignored here, unlike ButtonFollowSearch_Click.
    ''' </summary>
    Sub bindgridview()
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim SDA As New SqlDataAdapter
            Dim dbDataSet As New DataSet
            Dim i As Integer
            Dim j As Integer
            dbDataSet.Clear()
            ' aptdate is stored as text and compared after CONVERT with style 105 (dd-mm-yyyy).
            ' The pickers' Text is passed as-is, so their display format has to parse under that
            ' style. BETWEEN includes both end dates, so a single-day range returns that day's
            ' appointments.
            SDA = New SqlDataAdapter("Select aptid,pid,pname,apttime,apttime1,doctor,aptdate,contact from appointment where CONVERT(datetime, aptdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by aptid desc", objsqlhelper.con)
            SDA.SelectCommand.Parameters.AddWithValue("@fromdate", dgvaptdate.Text)
            SDA.SelectCommand.Parameters.AddWithValue("@todate", aptdateto.Text)

            SDA.Fill(dbDataSet)
            ' Clearing first makes grid index i line up with DataSet row i in the loop, because
            ' each Rows.Add appends the next row.
            dgvappointment.Rows.Clear()
            ' srno counts down from the row count. With 3 results, the rows get 3, 2 and 1, so the
            ' lowest aptid, shown last, is numbered 1.
            j = dbDataSet.Tables(0).Rows.Count
            For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                dgvappointment.Rows.Add()
                dgvappointment.Rows(i).Cells("srno").Value = j
                dgvappointment.Rows(i).Cells("pid").Value = dbDataSet.Tables(0).Rows(i)("pid").ToString()
                dgvappointment.Rows(i).Cells("patientname").Value = dbDataSet.Tables(0).Rows(i)("pname").ToString()
                dgvappointment.Rows(i).Cells("contact").Value = dbDataSet.Tables(0).Rows(i)("contact").ToString()
                dgvappointment.Rows(i).Cells("aptdate").Value = dbDataSet.Tables(0).Rows(i)("aptdate").ToString()
                dgvappointment.Rows(i).Cells("time").Value = dbDataSet.Tables(0).Rows(i)("apttime").ToString()
                dgvappointment.Rows(i).Cells("dur").Value = dbDataSet.Tables(0).Rows(i)("apttime1").ToString()
                dgvappointment.Rows(i).Cells("doctor").Value = dbDataSet.Tables(0).Rows(i)("doctor").ToString()
                j = j - 1
            Next i
            ' The integer count is converted to text on assignment. With no matching appointments
            ' the label shows 0.
            lblfollowtotal.Text = dgvappointment.Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Re-reads the total from the grid after a handler has refilled it. Failures are ignored.
    ''' </summary>
    Sub countrows()
        Try
            lblfollowtotal.Text = dgvappointment.RowCount
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reloads appointments for the date range. When the doctor combo has text, rows are filtered
    ''' by exact doctor name and the heading reads "Appointment Patient List". When it is empty, all
    ''' doctors are shown under "Appointment SMS". Both paths put the form back in "appoint" mode
    ''' for sending.
    ''' </summary>
    Private Sub ButtonFollowSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFollowSearch.Click
        Try
            If cmbaptdoctor.Text <> "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                LabelWhich.Text = "appoint"
                Label6.Text = "Appointment Patient List"
                Dim SDA As New SqlDataAdapter
                Dim dbDataSet As New DataSet
                Dim i As Integer
                Dim j As Integer
                dbDataSet.Clear()
                ' Same date filter as bindgridview, plus doctor=@doctor. The doctor is whatever is
                ' typed or chosen in the combo, so a name with no appointments gives an empty grid
                ' and a total of 0.
                SDA = New SqlDataAdapter("Select aptid,pid,pname,apttime,apttime1,doctor,aptdate,contact from appointment where CONVERT(datetime, aptdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and doctor=@doctor order by aptid desc", objsqlhelper.con)
                SDA.SelectCommand.Parameters.AddWithValue("@fromdate", dgvaptdate.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@todate", aptdateto.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@doctor", cmbaptdoctor.Text)
                SDA.Fill(dbDataSet)
                dgvappointment.Rows.Clear()
                j = dbDataSet.Tables(0).Rows.Count
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    ' Numbering counts down as in bindgridview. The first grid row, the highest
                    ' aptid, gets the largest number.
                    dgvappointment.Rows(i).Cells("srno").Value = j
                    dgvappointment.Rows(i).Cells("pid").Value = dbDataSet.Tables(0).Rows(i)("pid").ToString()
                    dgvappointment.Rows(i).Cells("patientname").Value = dbDataSet.Tables(0).Rows(i)("pname").ToString()
                    dgvappointment.Rows(i).Cells("contact").Value = dbDataSet.Tables(0).Rows(i)("contact").ToString()
                    dgvappointment.Rows(i).Cells("aptdate").Value = dbDataSet.Tables(0).Rows(i)("aptdate").ToString()
                    dgvappointment.Rows(i).Cells("time").Value = dbDataSet.Tables(0).Rows(i)("apttime").ToString()
                    dgvappointment.Rows(i).Cells("dur").Value = dbDataSet.Tables(0).Rows(i)("apttime1").ToString()
                    dgvappointment.Rows(i).Cells("doctor").Value = dbDataSet.Tables(0).Rows(i)("doctor").ToString()
                    j = j - 1
                Next i
                countrows()
            Else
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                LabelWhich.Text = "appoint"
                Label6.Text = "Appointment SMS"
                Dim SDA As New SqlDataAdapter
                Dim dbDataSet As New DataSet
                Dim i As Integer
                Dim j As Integer
                dbDataSet.Clear()
                ' The empty-doctor branch repeats the unfiltered query from bindgridview but keeps
                ' its own heading text.
                SDA = New SqlDataAdapter("Select aptid,pid,pname,apttime,apttime1,doctor,aptdate,contact from appointment where CONVERT(datetime, aptdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by aptid desc", objsqlhelper.con)
                SDA.SelectCommand.Parameters.AddWithValue("@fromdate", dgvaptdate.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@todate", aptdateto.Text)
                SDA.Fill(dbDataSet)
                dgvappointment.Rows.Clear()
                j = dbDataSet.Tables(0).Rows.Count
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    dgvappointment.Rows(i).Cells("srno").Value = j
                    dgvappointment.Rows(i).Cells("pid").Value = dbDataSet.Tables(0).Rows(i)("pid").ToString()
                    dgvappointment.Rows(i).Cells("patientname").Value = dbDataSet.Tables(0).Rows(i)("pname").ToString()
                    dgvappointment.Rows(i).Cells("contact").Value = dbDataSet.Tables(0).Rows(i)("contact").ToString()
                    dgvappointment.Rows(i).Cells("aptdate").Value = dbDataSet.Tables(0).Rows(i)("aptdate").ToString()
                    dgvappointment.Rows(i).Cells("time").Value = dbDataSet.Tables(0).Rows(i)("apttime").ToString()
                    dgvappointment.Rows(i).Cells("dur").Value = dbDataSet.Tables(0).Rows(i)("apttime1").ToString()
                    dgvappointment.Rows(i).Cells("doctor").Value = dbDataSet.Tables(0).Rows(i)("doctor").ToString()
                    j = j - 1
                Next i

                countrows()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets both dates to today and reloads the unfiltered appointment list. The doctor combo
    ''' text is left as it is, so the next Search click still filters by it.
    ''' </summary>
    Private Sub ButtonFollowClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFollowClear.Click
        Try
            dgvaptdate.Value = System.DateTime.Now
            aptdateto.Value = System.DateTime.Now
            LabelWhich.Text = "appoint"
            Label6.Text = "Appointment Patient List"
            bindgridview()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Switches the grid to follow-up mode. It lists visitdetails rows whose Followupdt falls
    ''' within the date range, optionally filtered by the exact doctor in the combo. Name and
    ''' contact are fetched per patient. The time and dur cells stay empty, and the send handlers
    ''' then build follow-up wording from aptdate, doctor and contact.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If cmbaptdoctor.Text = "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' Setting the mode to "follow" is what makes both send handlers use the follow-up
                ' template and message.
                LabelWhich.Text = "follow"
                Label6.Text = "Followup Patient List"
                Dim i As Integer
                Dim j As Integer
                Dim SDA As New SqlDataAdapter
                Dim dbDataSet As New DataSet
                dbDataSet.Clear()
                ' The grid is cleared before the query, unlike the appointment loaders. If the
                ' query fails, the grid stays empty and the total label keeps its old value.
                dgvappointment.Rows.Clear()
                ' Sorting on the converted date keeps follow-ups in calendar order. Sorting the
                ' raw dd-mm-yyyy text would put day 01 of a later month ahead of day 15 of an
                ' earlier month.
                SDA = New SqlDataAdapter("Select patientid,Followupdt,doctor from visitdetails where CONVERT(datetime,Followupdt,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by CONVERT(datetime,Followupdt,105)", objsqlhelper.con)
                SDA.SelectCommand.Parameters.AddWithValue("@fromdate", dgvaptdate.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@todate", aptdateto.Text)
                SDA.Fill(dbDataSet)
                j = dbDataSet.Tables(0).Rows.Count
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    ' Follow-up rows are numbered upward from 1, in date order, unlike the
                    ' count-down numbering of the appointment grid.
                    dgvappointment.Rows(i).Cells("srno").Value = i + 1
                    dgvappointment.Rows(i).Cells("pid").Value = dbDataSet.Tables(0).Rows(i)("patientid")
                    ' The aptdate cell holds the follow-up date here. The follow-up message later
                    ' reads it back as "aptdate".
                    dgvappointment.Rows(i).Cells("aptdate").Value = dbDataSet.Tables(0).Rows(i)("Followupdt")
                    ' Each row costs two extra lookups against patientmast, one for the name and
                    ' one for the contact, keyed by the visit's patientid.
                    dgvappointment.Rows(i).Cells("patientname").Value = objsqlhelper.getdata("select patientname from patientmast where id=" & dbDataSet.Tables(0).Rows(i)("patientid"), "Patientname", 0, 0)
                    dgvappointment.Rows(i).Cells("contact").Value = objsqlhelper.getdata("select contactno from patientmast where id=" & dbDataSet.Tables(0).Rows(i)("patientid"), "contactno", 0, 0)
                    dgvappointment.Rows(i).Cells("doctor").Value = dbDataSet.Tables(0).Rows(i)("doctor").ToString()
                Next i
                lblfollowtotal.Text = dgvappointment.Rows.Count
                dbDataSet.Dispose()
                SDA.Dispose()
            Else
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                LabelWhich.Text = "follow"
                Label6.Text = "Followup Patient List"
                Dim i As Integer
                Dim j As Integer
                Dim SDA As New SqlDataAdapter
                Dim dbDataSet As New DataSet
                dbDataSet.Clear()
                dgvappointment.Rows.Clear()
                ' Identical to the query above except for doctor=@doctor, which matches the combo
                ' text exactly.
                SDA = New SqlDataAdapter("Select patientid,Followupdt,doctor from visitdetails where CONVERT(datetime,Followupdt,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and doctor=@doctor order by CONVERT(datetime,Followupdt,105) ", objsqlhelper.con)
                SDA.SelectCommand.Parameters.AddWithValue("@fromdate", dgvaptdate.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@todate", aptdateto.Text)
                SDA.SelectCommand.Parameters.AddWithValue("@doctor", cmbaptdoctor.Text)
                SDA.Fill(dbDataSet)
                j = dbDataSet.Tables(0).Rows.Count
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    dgvappointment.Rows(i).Cells("srno").Value = i + 1
                    dgvappointment.Rows(i).Cells("pid").Value = dbDataSet.Tables(0).Rows(i)("patientid")
                    dgvappointment.Rows(i).Cells("aptdate").Value = dbDataSet.Tables(0).Rows(i)("Followupdt")
                    dgvappointment.Rows(i).Cells("patientname").Value = objsqlhelper.getdata("select patientname from patientmast where id=" & dbDataSet.Tables(0).Rows(i)("patientid"), "Patientname", 0, 0)
                    dgvappointment.Rows(i).Cells("contact").Value = objsqlhelper.getdata("select contactno from patientmast where id=" & dbDataSet.Tables(0).Rows(i)("patientid"), "contactno", 0, 0)
                    dgvappointment.Rows(i).Cells("doctor").Value = dbDataSet.Tables(0).Rows(i)("doctor").ToString()
                Next i
                ' The total is set directly here, since this handler does not call countrows.
                lblfollowtotal.Text = dgvappointment.Rows.Count
                dbDataSet.Dispose()
                SDA.Dispose()
            End If

        Catch ex As Exception
            ' Errors from either follow-up branch are shown through MsgBox, and the grid keeps
            ' whatever rows were added before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Typed letters are turned to upper case before they reach the combo, so names typed for new
    ''' templates are saved in upper case. Pasted text does not raise KeyPress and keeps its case.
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
    ''' Saves the txtsms text under the name in the template combo. An unknown name is inserted, and
    ''' an existing name is updated only after a Yes. Both paths reload the combo. An empty name
    ''' only shows a prompt.
    ''' </summary>
    Private Sub ButtonSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveTemplate.Click
        Try
            If cmbSMSTemplate.Text <> "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' Quotes in the name are doubled so they stay inside the SQL literal. Whatever
                ' getdata returns when no row matches, the insert path runs as long as that result
                ' differs from the typed name.
                If objsqlhelper.getdata("select name from smstemplate where name='" & cmbSMSTemplate.Text.Replace("'", "''") & "'", "name", 0, 0) <> cmbSMSTemplate.Text Then
                    sql = "insert into smstemplate (name,smstext) values (@name,@smstext)"
                    Dim cmdins As New SqlCommand(sql, objsqlhelper.con)
                    cmdins.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                    ' Message text is trimmed before saving, while the name is saved exactly as
                    ' typed.
                    cmdins.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                    cmdins.ExecuteNonQuery()
                    loadtemplate()
                    MessageBox.Show("SMS Template saved successfully")
                Else
                    ' Only the Yes answer updates. No leaves the stored text unchanged and shows
                    ' nothing further.
                    If MsgBox("Template is already exist. Do you want to update it?", MsgBoxStyle.YesNo, "Template") = MsgBoxResult.Yes Then
                        sql = "update smstemplate set smstext=@smstext where name=@name"
                        Dim cmdupdate As New SqlCommand(sql, objsqlhelper.con)
                        cmdupdate.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                        ' The update matches on the untrimmed combo text, the same value the
                        ' existence check compared against.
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
    ''' Loads the stored text of the chosen template into txtsms, which also refreshes the character
    ''' count through txtsms_TextChanged. If no row matches, txtsms keeps its previous text. If the
    ''' read fails, txtsms is cleared and the error is shown.
    ''' </summary>
    Private Sub cmbSMSTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSMSTemplate.SelectedIndexChanged
        Try
            ' The wait cursor is set back to the arrow on both the success path and the error
            ' path.
            Cursor.Current = Cursors.WaitCursor
            Dim objQuery As Object
            objQuery = ("SELECT smstext from smstemplate where name ='" + cmbSMSTemplate.Text.Replace("'", "''") + "'")
            Dim objDR As SqlDataReader
            ' This reader is given the helper's connection string rather than the shared con that
            ' the other queries use.
            objDR = objsqlhelper.ExecuteDataReader(vellenix.Data.SqlHelper.strCon, objQuery)
            If objDR.Read() = True Then
                ' Item returns an Object that is converted to String on assignment. A NULL smstext
                ' fails that conversion and ends in the Catch, which empties txtsms.
                txtsms.Text = objDR.Item("smstext")
            End If
            ' The reader is closed only on the success path.
            objDR.Close()
            Cursor.Current = Cursors.Arrow
        Catch ex As Exception
            Cursor.Current = Cursors.Arrow
            txtsms.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every smstemplate row whose name equals the combo text, after a Yes confirmation,
    ''' then reloads the combo. An empty name only shows "Select Template".
    ''' </summary>
    Private Sub ButtonDeleteTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteTemplate.Click
        Try
            If cmbSMSTemplate.Text <> "" Then
                If MsgBox("Do you want to delete template?", MsgBoxStyle.YesNo, "Template") = MsgBoxResult.Yes Then
                    If objsqlhelper.con.State = ConnectionState.Closed Then
                        objsqlhelper.con.Open()
                    End If
                    sql = "delete from smstemplate where name=@name"
                    Dim cmddelete As New SqlCommand(sql, objsqlhelper.con)
                    cmddelete.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                    cmddelete.ExecuteNonQuery()
                    loadtemplate()
                    MessageBox.Show("SMS Template deleted successfully")
                End If
            Else
                MessageBox.Show("Select Template")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends one SMS per grid row for the current mode. It reads the template id for the mode and
    ''' the account row id=1, builds each message from the row's cells, and percent-encodes a set of
    ''' symbols. Each number then gets one HTTP GET. Any exception is held in oError and reported in
    ''' Finally, which otherwise reports by stati.
    ''' </summary>
    Private Sub btnsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsms.Click
        ' oError carries a caught exception into Finally, so the error message takes precedence
        ' over both the success message and the cancel message.
        Dim oError As System.Exception = Nothing
        Dim str As String
        Dim str_URL As String
        Dim objRequest As System.Net.HttpWebRequest
        Dim objResponse As System.Net.HttpWebResponse = Nothing
        Dim result As String = ""
        Try
            ' The label shows the waiting text in dark red before the confirmation dialog. It
            ' stays red on success and turns green only on cancel.
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            ' Answering No sets stati to 0, so Finally shows "Cancelled...SMS".
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                If LabelWhich.Text = "appoint" Then
                    Dim dbld As New DataSet
                    Dim SDAD As New SqlDataAdapter
                    dbld.Clear()
                    ' The appointment message is sent under the template id stored on the row
                    ' named 'appointment'. If that row is missing, Rows(0) throws and Finally
                    ' shows the error before anything is sent.
                    SDAD = New SqlDataAdapter("Select templateid from smstemplate where name='appointment'", objsqlhelper.con)
                    SDAD.Fill(dbld)
                    Dim templateid As String = dbld.Tables(0).Rows(0)("templateid")
                    Dim dbdlogin As New DataSet
                    Dim SDAlogin As New SqlDataAdapter
                    dbdlogin.Clear()
                    ' Account row id=1 supplies the username, password, sender id, peid and the
                    ' company name that ends each message.
                    SDAlogin = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                    SDAlogin.Fill(dbdlogin)
                    Dim username As String = dbdlogin.Tables(0).Rows(0)("username")
                    Dim password As String = dbdlogin.Tables(0).Rows(0)("password")
                    Dim senderid As String = dbdlogin.Tables(0).Rows(0)("senderid")
                    Dim peid As String = dbdlogin.Tables(0).Rows(0)("peid")
                    Dim company As String = dbdlogin.Tables(0).Rows(0)("company")
                    Dim l As Integer = 0
                    ' Only an empty-string username reaches this message. A NULL in any of the
                    ' columns read above fails its String assignment first and is reported through
                    ' Finally instead.
                    If dbdlogin.Tables(0).Rows(0)("username").ToString = "" Then
                        MessageBox.Show("SMS Account is not activated yet")
                        stati = 0
                    Else
                        If dgvappointment.Rows.Count >= 1 Then
                            ' A grid with exactly one row takes this branch, which warns "Number
                            ' is blank" for an empty contact. With two or more rows the loop below
                            ' skips blank contacts without a message.
                            If dgvappointment.Rows.Count = 1 Then
                                ' The time and dur cells are joined with no space between them,
                                ' after a single space following the date. For example, date D,
                                ' time T and dur U give "D TU".
                                Dim dtt As String = dgvappointment.Rows(0).Cells("aptdate").Value + " " + dgvappointment.Rows(0).Cells("time").Value + dgvappointment.Rows(0).Cells("dur").Value
                                Dim message As String = "Dear " & dgvappointment.Rows(0).Cells("patientname").Value & ", Your appointment on " & dtt & " has been confirmed with " & (dgvappointment.Rows(0).Cells("doctor").Value) & ". Thanks, " & company
                                ' The country prefix 91 is put in front of the stored contact. A
                                ' ten-digit contact becomes a twelve-digit number.
                                Dim phone As String = "91" + dgvappointment.Rows(0).Cells("contact").Value
                                ' "%" must be escaped first. Otherwise the "%26" produced for "&"
                                ' would later become "%2526". Characters not listed in these
                                ' replacements, such as spaces, commas and periods, are passed
                                ' unchanged to WebRequest.Create.
                                message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                                message = message.Replace("&", "%26")
                                message = message.Replace("$", "%24")
                                message = message.Replace("@", "%40")
                                message = message.Replace("!", "%21")
                                message = message.Replace("?", "%3F")
                                message = message.Replace("/", "%2F")
                                message = message.Replace("-", "%2D")
                                message = message.Replace("*", "%2A")
                                ' The blank test reads the cell itself, because phone is never
                                ' empty once "91" has been prepended.
                                If dgvappointment.Rows(0).Cells("contact").Value <> "" Then
                                    ' The query string carries the account credentials, the sender
                                    ' id, the prefixed number, the encoded text, the template id
                                    ' and the principal entity id.
                                    Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                    str = url
                                    Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                    ' GetResponse sends the request and waits for the reply. An
                                    ' HTTP error status throws a WebException, which ends the send
                                    ' and is reported in Finally. The response body is not read;
                                    ' closing it releases the connection.
                                    Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                    response.Close()
                                Else
                                    MessageBox.Show("Number is blank")
                                End If
                            Else
                                ' Sends in grid order. A failure on row m leaves rows m+1 onward
                                ' unsent, and Finally then shows only the error.
                                For m As Integer = 0 To dgvappointment.RowCount - 1
                                    Dim phone As String = "91" + dgvappointment.Rows(m).Cells("contact").Value
                                    Dim dtt As String = dgvappointment.Rows(m).Cells("aptdate").Value + " " + dgvappointment.Rows(m).Cells("time").Value + dgvappointment.Rows(m).Cells("dur").Value
                                    Dim message As String = "Dear " & dgvappointment.Rows(m).Cells("patientname").Value & ", Your appointment on " & dtt & " has been confirmed with " & (dgvappointment.Rows(m).Cells("doctor").Value) & ". Thanks, " & company
                                    message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                                    message = message.Replace("&", "%26")
                                    message = message.Replace("$", "%24")
                                    message = message.Replace("@", "%40")
                                    message = message.Replace("!", "%21")
                                    message = message.Replace("?", "%3F")
                                    message = message.Replace("/", "%2F")
                                    message = message.Replace("-", "%2D")
                                    message = message.Replace("*", "%2A")
                                    If dgvappointment.Rows(m).Cells("contact").Value <> "" Then
                                        Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                        str = url
                                        Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                        Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                        response.Close()
                                    Else
                                        Continue For
                                    End If
                                Next

                            End If
                        Else
                            ' An empty grid counts as a cancel, so the label becomes
                            ' "Cancelled...SMS" after the notice.
                            stati = 0
                            MessageBox.Show("Records are not available to send sms")
                        End If
                    End If

                ElseIf LabelWhich.Text = "follow" Then
                    Dim dbld As New DataSet
                    Dim SDAD As New SqlDataAdapter
                    dbld.Clear()
                    ' The follow-up branch uses the template row named 'followup' and the same
                    ' account row.
                    SDAD = New SqlDataAdapter("Select templateid from smstemplate where name='followup'", objsqlhelper.con)
                    SDAD.Fill(dbld)
                    Dim templateid As String = dbld.Tables(0).Rows(0)("templateid")
                    Dim dbdlogin As New DataSet
                    Dim SDAlogin As New SqlDataAdapter
                    dbdlogin.Clear()
                    SDAlogin = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                    SDAlogin.Fill(dbdlogin)
                    Dim username As String = dbdlogin.Tables(0).Rows(0)("username")
                    Dim password As String = dbdlogin.Tables(0).Rows(0)("password")
                    Dim senderid As String = dbdlogin.Tables(0).Rows(0)("senderid")
                    Dim peid As String = dbdlogin.Tables(0).Rows(0)("peid")
                    Dim company As String = dbdlogin.Tables(0).Rows(0)("company")
                    ' Only the follow-up wording uses the appointment column, as the number
                    ' patients are asked to call. That makes it a required, non-NULL column for
                    ' this branch alone.
                    Dim appointment As String = dbdlogin.Tables(0).Rows(0)("appointment")
                    Dim l As Integer = 0
                    If dbdlogin.Tables(0).Rows(0)("username").ToString = "" Then
                        MessageBox.Show("SMS Account is not activated yet")
                        stati = 0
                    Else
                        If dgvappointment.Rows.Count >= 1 Then
                            If dgvappointment.Rows.Count = 1 Then
                                Dim aptdate As String = dgvappointment.Rows(0).Cells("aptdate").Value
                                Dim doctor As String = dgvappointment.Rows(0).Cells("doctor").Value
                                ' The aptdate cell holds Followupdt in follow mode. Grid rows
                                ' loaded in appointment mode would instead put the appointment
                                ' date into this wording.
                                Dim message As String = "Your followup consultation with " & doctor & " is approaching on " & aptdate & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                                Dim phone As String = "91" + dgvappointment.Rows(0).Cells("contact").Value
                                message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                                message = message.Replace("&", "%26")
                                message = message.Replace("$", "%24")
                                message = message.Replace("@", "%40")
                                message = message.Replace("!", "%21")
                                message = message.Replace("?", "%3F")
                                message = message.Replace("/", "%2F")
                                message = message.Replace("-", "%2D")
                                message = message.Replace("*", "%2A")
                                If dgvappointment.Rows(0).Cells("contact").Value <> "" Then
                                    Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                    str = url
                                    Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                    Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                    response.Close()
                                Else
                                    MessageBox.Show("Number is blank")
                                End If
                            Else
                                ' As in the appointment loop, blank contacts are skipped and the
                                ' first failed request stops the rest.
                                For m As Integer = 0 To dgvappointment.RowCount - 1
                                    Dim phone As String = "91" + dgvappointment.Rows(m).Cells("contact").Value
                                    Dim doctor As String = dgvappointment.Rows(m).Cells("doctor").Value
                                    Dim aptdate As String = dgvappointment.Rows(m).Cells("aptdate").Value
                                    Dim message As String = "Your followup consultation with " & doctor & " is approaching on " & aptdate & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                                    message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                                    message = message.Replace("&", "%26")
                                    message = message.Replace("$", "%24")
                                    message = message.Replace("@", "%40")
                                    message = message.Replace("!", "%21")
                                    message = message.Replace("?", "%3F")
                                    message = message.Replace("/", "%2F")
                                    message = message.Replace("-", "%2D")
                                    message = message.Replace("*", "%2A")
                                    If dgvappointment.Rows(m).Cells("contact").Value <> "" Then
                                        Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                        str = url
                                        Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                        Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                        response.Close()
                                    Else
                                        Continue For
                                    End If
                                Next
                            End If
                        Else
                            stati = 0
                            MessageBox.Show("Records are not available to send sms")
                        End If
                    End If

                End If
            Else
                stati = 0
            End If

        Catch ex As Exception
            oError = ex
        Finally
            ' When no exception occurred, stati alone decides the outcome. A mode other than
            ' "appoint" or "follow" leaves stati at 1 and so shows the success message.
            If Not oError Is Nothing Then
                MessageBox.Show(oError.Message)
            Else
                If stati = 1 Then
                    MessageBox.Show("SMS Sent")
                    ' The count is the grid's RowCount, not the number of requests sent. Five rows
                    ' with two blank contacts still report 5.
                    LabelMMU.Text = "Ok..." & dgvappointment.RowCount & " SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Shows the message length as the user types. Len returns 0 for an empty or Nothing text.
    ''' </summary>
    Private Sub txtsms_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsms.TextChanged
        Try
            LabelCharacter.Text = Len(txtsms.Text)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sends to the selected grid rows only, with the same mode, template, account and encoding
    ''' steps as btnsms_Click. It has no single-row special case and no count in the success label.
    ''' Blank contacts are always skipped without a message.
    ''' </summary>
    Private Sub btnselectedsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselectedsms.Click
        Dim oError As System.Exception = Nothing
        Dim str As String
        Dim str_URL As String
        Dim objRequest As System.Net.HttpWebRequest
        Dim objResponse As System.Net.HttpWebResponse = Nothing
        Dim result As String = ""
        Dim i As Integer = 0
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                ' With nothing selected, stati is set to 0 but the handler carries on. The
                ' template and account lookups still run, the loops run zero times, and Finally
                ' shows "Cancelled...SMS" unless a lookup failed.
                If dgvappointment.SelectedRows.Count = 0 Then stati = 0
                If LabelWhich.Text = "appoint" Then
                    Dim dbld As New DataSet
                    Dim SDAD As New SqlDataAdapter
                    dbld.Clear()
                    SDAD = New SqlDataAdapter("Select templateid from smstemplate where name='appointment'", objsqlhelper.con)
                    SDAD.Fill(dbld)
                    Dim templateid As String = dbld.Tables(0).Rows(0)("templateid")
                    Dim dbdlogin As New DataSet
                    Dim SDAlogin As New SqlDataAdapter
                    dbdlogin.Clear()
                    SDAlogin = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                    SDAlogin.Fill(dbdlogin)
                    Dim username As String = dbdlogin.Tables(0).Rows(0)("username")
                    Dim password As String = dbdlogin.Tables(0).Rows(0)("password")
                    Dim senderid As String = dbdlogin.Tables(0).Rows(0)("senderid")
                    Dim peid As String = dbdlogin.Tables(0).Rows(0)("peid")
                    Dim company As String = dbdlogin.Tables(0).Rows(0)("company")
                    If dbdlogin.Tables(0).Rows(0)("username").ToString = "" Then
                        MessageBox.Show("SMS Account is not activated yet")
                        stati = 0
                    Else
                        ' SelectedRows contains only rows selected as whole rows. Selecting
                        ' individual cells leaves it empty, and nothing is sent.
                        For m As Integer = 0 To dgvappointment.SelectedRows.Count - 1
                            Dim dtt As String = dgvappointment.SelectedRows(m).Cells("aptdate").Value + " " + dgvappointment.SelectedRows(m).Cells("time").Value + dgvappointment.SelectedRows(m).Cells("dur").Value
                            Dim message As String = "Dear " & dgvappointment.SelectedRows(m).Cells("patientname").Value & ", Your appointment on " & dtt & " has been confirmed with " & (dgvappointment.SelectedRows(m).Cells("doctor").Value) & ". Thanks, " & company
                            ' The same "91" prefix is applied, so the blank check below reads the
                            ' cell rather than phone.
                            Dim phone As String = "91" + dgvappointment.SelectedRows(m).Cells("contact").Value
                            message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                            message = message.Replace("&", "%26")
                            message = message.Replace("$", "%24")
                            message = message.Replace("@", "%40")
                            message = message.Replace("!", "%21")
                            message = message.Replace("?", "%3F")
                            message = message.Replace("/", "%2F")
                            message = message.Replace("-", "%2D")
                            message = message.Replace("*", "%2A")
                            If dgvappointment.SelectedRows(m).Cells("contact").Value <> "" Then
                                Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                str = url
                                Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                response.Close()
                            Else
                                Continue For
                            End If
                        Next
                    End If
                ElseIf LabelWhich.Text = "follow" Then
                    Dim dbld As New DataSet
                    Dim SDAD As New SqlDataAdapter
                    dbld.Clear()
                    SDAD = New SqlDataAdapter("Select templateid from smstemplate where name='followup'", objsqlhelper.con)
                    SDAD.Fill(dbld)
                    Dim templateid As String = dbld.Tables(0).Rows(0)("templateid")
                    Dim dbdlogin As New DataSet
                    Dim SDAlogin As New SqlDataAdapter
                    dbdlogin.Clear()
                    SDAlogin = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                    SDAlogin.Fill(dbdlogin)
                    Dim username As String = dbdlogin.Tables(0).Rows(0)("username")
                    Dim password As String = dbdlogin.Tables(0).Rows(0)("password")
                    Dim senderid As String = dbdlogin.Tables(0).Rows(0)("senderid")
                    Dim peid As String = dbdlogin.Tables(0).Rows(0)("peid")
                    Dim company As String = dbdlogin.Tables(0).Rows(0)("company")
                    ' As in btnsms_Click, the follow-up branch needs a non-NULL appointment column
                    ' on account row id=1.
                    Dim appointment As String = dbdlogin.Tables(0).Rows(0)("appointment")
                    If dbdlogin.Tables(0).Rows(0)("username").ToString = "" Then
                        MessageBox.Show("SMS Account is not activated yet")
                        stati = 0
                    Else
                        For m As Integer = 0 To dgvappointment.SelectedRows.Count - 1
                            Dim aptdate As String = dgvappointment.SelectedRows(m).Cells("aptdate").Value
                            Dim doctor As String = dgvappointment.SelectedRows(m).Cells("doctor").Value
                            ' The follow-up wording reads the aptdate cell, which holds Followupdt
                            ' when the grid was loaded by Button1_Click.
                            Dim message As String = "Your followup consultation with " & doctor & " is approaching on " & aptdate & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                            Dim phone As String = "91" + dgvappointment.SelectedRows(m).Cells("contact").Value
                            message = message.Replace("%", "%25").Replace("#", "%23").Replace("+", "%2B")
                            message = message.Replace("&", "%26")
                            message = message.Replace("$", "%24")
                            message = message.Replace("@", "%40")
                            message = message.Replace("!", "%21")
                            message = message.Replace("?", "%3F")
                            message = message.Replace("/", "%2F")
                            message = message.Replace("-", "%2D")
                            message = message.Replace("*", "%2A")
                            If dgvappointment.SelectedRows(m).Cells("contact").Value <> "" Then
                                Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & username & "&password=" & password & "&from=" & senderid & "&to=" & phone & "&text=" & message & "&indiaDltContentTemplateId=" & templateid & "&indiaDltPrincipalEntityId=" & peid
                                str = url
                                Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create(str)
                                Dim response As System.Net.HttpWebResponse = req.GetResponse()
                                response.Close()
                            Else
                                Continue For
                            End If
                        Next

                    End If
                End If
            Else
                stati = 0
            End If
        Catch ex As Exception
            oError = ex
        Finally
            ' An exception takes precedence. Otherwise stati 1 shows "SMS Send" and a success
            ' label without a count, and stati 0 shows the green cancel label.
            If Not oError Is Nothing Then
                MessageBox.Show(oError.Message)
            Else
                If stati = 1 Then
                    MessageBox.Show("SMS Send")
                    LabelMMU.Text = "Ok... SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If
            End If
        End Try
    End Sub
End Class
End Namespace
