' Searches patients in View_SearchPatient1 from the form's text boxes, lists the matches in a
' grid, and copies the chosen row into the active Appointment_New MDI child. Loading the form, the
' search button, F2 and Enter in the name box all run getpatientlist, which builds one SQL string,
' binds the result and shows a fixed set of columns. The OK button, a double-click, or Enter in
' the grid run btnok_Click. That handler needs a current row and an Appointment_New as the active
' MDI child. It fills that form, pulls height and weight from the patient's latest appointment,
' then closes this form.
Namespace gp
Public Class Find_Patient
    ''' <summary>
    ''' One helper serves both the grid query and the latest-appointment lookup; its con connection
    ''' is reused by the adapter in btnok_Click.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Set by btnok_Click to whether the selected row has a non-empty BirthDate; it chooses between
    ''' the date picker and the plain age text.
    ''' </summary>
    Public chb As Boolean

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal: O'Brien becomes
    ''' O''Brien. Nothing passes through unchanged, and string concatenation treats it as empty.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return value
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Builds exactly one query string from the boxes, binds its first table to the grid, then
    ''' hides every column and shows nine by name. Any failure, such as a query error or a missing
    ''' column name, is shown in a message box.
    ''' </summary>
    Function getpatientlist()
        Try


            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet()
            Dim qry As String
            Dim tblstyle As New DataGridTableStyle()
            Dim tblcolstyle As New DataGridTextBoxColumn()
            Dim name As String
            name = txtpname.Text.Trim()
            ' The name is split on spaces and up to three words are used. Each word must
            ' appear somewhere in PatientName, in any order: "Ram Kumar" needs both "Ram" and
            ' "Kumar".
            Dim Names() As String = name.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' Ends equal to Names.Length.
            Dim cnt As Integer = 0
            For Each strname As String In Names
                cnt = cnt + 1
            Next
            Dim fname As String
            Dim mname As String
            Dim lname As String
            ' Names that are not assigned stay Nothing, and VB string comparison treats Nothing as
            ' equal to "", so the tests below still work for short input. "Ram" sets only fname
            ' and takes the first branch. "A B C D" uses A, B and C and drops D.
            If cnt = 1 Then
                fname = Names(0).ToString
            End If

            If cnt = 2 Then
                fname = Names(0).ToString
                mname = Names(1).ToString
            End If

            If cnt >= 3 Then
                fname = Names(0).ToString
                mname = Names(1).ToString
                lname = Names(2).ToString
            End If

            ' Branches are tried in order, so a name search ignores the other boxes, and a contact
            ' number is matched exactly only when ID, family ID and name are all empty. Apart
            ' from the name, these tests use the untrimmed text, so a box holding only spaces
            ' counts as filled.
            If txtpid.Text = "" And txtfid.Text = "" And name <> "" Then
                ' The name was trimmed and split with empty entries removed, so a non-empty name
                ' gives at least one word and one of these three branches always sets qry.
                If fname <> "" And mname = "" And lname = "" Then
                    ' Name searches return up to 300 rows, the other branches 250, each with the
                    ' highest ID first.
                    qry = "Select top 300 * from View_SearchPatient1 where "
                    qry &= "PatientName like"
                    qry &= "'%" & SqlText(fname) & "%' ORDER BY ID DESC"
                ElseIf fname <> "" And mname <> "" And lname = "" Then
                    qry = "Select top 300 * from View_SearchPatient1 where "
                    qry &= "PatientName like"
                    qry &= "'%" & SqlText(fname) & "%' and PatientName like '%" & SqlText(mname) & "%'  ORDER BY ID DESC"
                ElseIf fname <> "" And mname <> "" And lname <> "" Then
                    qry = "Select top 300 * from View_SearchPatient1 where "
                    qry &= "PatientName like "
                    qry &= "'%" & SqlText(fname) & "%' and PatientName like '%" & SqlText(mname) & "%' and PatientName like '%" & SqlText(lname) & "%'  ORDER BY ID DESC"
                End If
            ElseIf txtpid.Text <> "" And txtfid.Text = "" Then

                ' The patient ID must match exactly; the remaining boxes still filter by prefix or
                ' substring. With the family box empty the condition becomes Familyid like '%',
                ' which excludes rows whose Familyid is NULL, because LIKE on NULL is never true.
                qry = "Select top 250 * from View_SearchPatient1"
                qry &= " where id="
                qry &= "'" & SqlText(txtpid.Text.Trim()) & "' and "
                qry &= "ContactNo like '" & SqlText(txtmobile.Text.Trim()) & "%' and "
                qry &= "Familyid like '" & SqlText(txtfid.Text.Trim()) & "%' and "
                qry &= "Familyname like '%" & SqlText(txtfname.Text.Trim()) & "%' and "
                qry &= "PatientName like"
                qry &= "'%" & SqlText(txtpname.Text.Trim()) & "%' ORDER BY ID desc"
            ElseIf txtpid.Text = "" And txtfid.Text <> "" Then
                ' The family ID must match exactly; the empty patient ID box turns into id like
                ' '%'.
                qry = "Select top 250 * from View_SearchPatient1"
                qry &= " where id like "
                qry &= "'" & SqlText(txtpid.Text.Trim()) & "%' and "
                qry &= "ContactNo like '" & SqlText(txtmobile.Text.Trim()) & "%' and "
                qry &= "Familyid='" & SqlText(txtfid.Text.Trim()) & "' and "
                qry &= "Familyname like '%" & SqlText(txtfname.Text.Trim()) & "%' and "
                qry &= "PatientName like"
                qry &= "'%" & SqlText(txtpname.Text.Trim()) & "%' ORDER BY ID desc"
            ElseIf txtmobile.Text <> "" Then
                qry = "Select top 250 * from View_SearchPatient1"
                qry &= " where ContactNo='" & SqlText(txtmobile.Text.Trim()) & "' ORDER BY ID desc"
            Else
                ' With every box empty, each LIKE pattern becomes '%' or '%%', so this lists the
                ' top 250 rows that have non-null values in those columns.
                qry = "Select top 250 * from View_SearchPatient1"
                qry &= " where id like "
                qry &= "'" & SqlText(txtpid.Text.Trim()) & "%' and "
                qry &= "ContactNo like '" & SqlText(txtmobile.Text.Trim()) & "%' and "
                qry &= "Familyid like '" & SqlText(txtfid.Text.Trim()) & "%' and "
                qry &= "Familyname like '%" & SqlText(txtfname.Text.Trim()) & "%' and "
                qry &= "PatientName like"
                qry &= "'%" & SqlText(txtpname.Text.Trim()) & "%' ORDER BY ID desc"
            End If

            ds = objshelper.funselectstatement(qry, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120


            ' Hiding everything first keeps extra view columns such as gender, BirthDate and age
            ' out of sight, while btnok_Click can still read them from the row.
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The view's own spelling: Mono finds a grid column by name only in its own case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Familyname").Visible = True
            grdpatientdetails.Columns("Familyid").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True
            grdpatientdetails.Columns("CityTownVillage").Visible = True
            grdpatientdetails.Columns("ContactNo").Visible = True


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    Private Sub Find_Patient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form once it closes, so each search window is opened fresh.
        Me.Dispose()
    End Sub

    Private Sub Find_Patient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Escape closes the form, and F2 reruns the search. ButtonSearch_Click ignores both of
            ' its arguments, so passing e for each is enough.
            If e.KeyValue = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.F2 Then
                ButtonSearch_Click(e, e)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Find_Patient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Fills the grid when the form opens, using whatever the boxes hold at that moment.
            getpatientlist()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the grid's current row, not a clicked cell, and writes into the active MDI child. If
    ''' that child is not an Appointment_New or there is no current row, the outer catch shows the
    ''' error and the form stays open. The inner Try blocks keep a failure in the gender, birth date
    ''' or vitals steps from stopping the rest.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).getnewid()
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtname.Text = grdpatientdetails.CurrentRow.Cells("patientname").Value
            Try
                ' Only the exact trimmed values MALE, FEMALE and OTHER are copied. A DBNull cell
                ' turns into "" and clears the combo. A failure leaves the gender unchanged
                ' without a message.
                If grdpatientdetails.CurrentRow.Cells("gender").Value.ToString.Trim = "MALE" Then
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "MALE"
                ElseIf grdpatientdetails.CurrentRow.Cells("gender").Value.ToString.Trim = "FEMALE" Then
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "FEMALE"
                ElseIf grdpatientdetails.CurrentRow.Cells("gender").Value.ToString.Trim = "OTHER" Then
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "OTHER"
                Else
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = ""
                End If
            Catch ex As Exception

            End Try
            Try
                ' With a birth date, the picker is enabled, set, and the age is recomputed by
                ' agecalucalation. Without one, the picker is disabled and the stored age cell is
                ' copied as text. An error here shows a message, but the copy continues.
                If grdpatientdetails.Item("BirthDate", grdpatientdetails.CurrentRow.Index).Value = "" Then
                    chb = False
                Else
                    chb = True
                End If
                If chb = True Then
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Enabled = True
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Text = grdpatientdetails.Item("BirthDate", grdpatientdetails.CurrentRow.Index).Value
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).agecalucalation()
                Else
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Enabled = False
                    DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtage.Text = grdpatientdetails.CurrentRow.Cells("age").Value
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            ' Convert.ToString turns DBNull into "", so empty columns clear the matching boxes
            ' instead of throwing.
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtaddress.Text = Convert.ToString(grdpatientdetails.CurrentRow.Cells("address").Value)
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtarea.Text = Convert.ToString(grdpatientdetails.CurrentRow.Cells("area").Value)
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbcitytownvillage.Text = Convert.ToString(grdpatientdetails.CurrentRow.Cells("CityTownVillage").Value)
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtcontact.Text = Convert.ToString(grdpatientdetails.CurrentRow.Cells("contactno").Value)
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).lblpatientid.Text = grdpatientdetails.CurrentRow.Cells("id").Value
            ' Vital-sign boxes are cleared so no values from an earlier patient remain; height and
            ' weight may be refilled just below.
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtaptfor.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtheight.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtweight.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtpressure.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtplus.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txttemprature.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtresp.Text = ""
            DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtrbs.Text = ""
            Try
                Dim max_apt As Object
                ' MAX over no rows returns NULL, so a patient with no appointments yields DBNull
                ' and the lookup is skipped. Otherwise height and weight come from the appointment
                ' with the highest aptid. Errors are ignored and the boxes stay blank.
                max_apt = objshelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select max(aptid) from appointment where pid='" & SqlText(Convert.ToString(grdpatientdetails.CurrentRow.Cells("id").Value)) & "'")
                If Not max_apt Is DBNull.Value Then
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlClient.SqlDataAdapter("select height,weight from appointment where aptid = @aptid", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@aptid", max_apt)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows.Count > 0 Then
                        DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtheight.Text = ds.Tables(0).Rows(0).Item("height")
                        DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtweight.Text = ds.Tables(0).Rows(0).Item("weight")
                    End If
                End If
            Catch ex As Exception

            End Try
            ' Closes only after every copy step has run; an outer failure skips this line and
            ' keeps the search open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            ' Closes without touching the appointment form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdpatientdetails_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdpatientdetails.CellDoubleClick
        Try
            ' btnok_Click ignores its arguments and uses the current row, so even a header
            ' double-click acts on whichever row is current.
            btnok_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            getpatientlist()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtpname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpname.KeyDown
        Try
            ' Enter searches, selects the first row and moves focus to the grid, so a second Enter
            ' (grid KeyDown) picks it. With no results, Rows(0) throws, the error is swallowed,
            ' and focus stays here.
            If e.KeyCode = Keys.Enter Then
                getpatientlist()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdpatientdetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdpatientdetails.KeyDown
        Try
            ' Enter on the grid confirms the current row the same way as the OK button.
            If e.KeyCode = Keys.Enter Then
                btnok_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
