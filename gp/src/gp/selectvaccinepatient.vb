' Lets the user pick a patient and loads that patient into the active Vaccine MDI child form.
' Typing in the id or name box reruns procfindpatientdetails, which refills grdpatientdetails from
' View_SearchPatient1, and Enter moves focus into the grid. btnok_Click copies the current grid
' row's id and name to the Vaccine form and fills its dgvvaccine grid with that patient's
' vaccination history. It then reads the birthdate from patientmast and has the Vaccine form
' compute the age and load vaccines before this picker closes. Every lookup reads the id from
' grdpatientdetails.CurrentRow, so a current row must exist when OK is pressed.
Imports gp.vellenix.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Namespace gp
Public Class selectvaccinepatient
    Dim objclscommonfun
    ''' <summary>
    ''' objsqlhelper runs the search query through funselectstatement; objshelper only supplies the
    ''' connection (con) that the adapters in btnok_Click use.
    ''' </summary>
    Dim objsqlhelper As SqlHelper = New SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New SqlHelper
    Public edit As String
    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            ' Enter selects the first result row and moves focus into the grid; with no rows,
            ' Rows(0) throws and the empty catch ignores it.
            If (e.KeyCode = Keys.Enter) Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds and runs the search from both text boxes and binds the result to the grid; any
    ''' failure clears the grid's DataSource, so rows from an earlier search are not left showing.
    ''' </summary>
    Public Sub procfindpatientdetails()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim grdTextColStyle As New DataGridTableStyle
            Dim run_TextCol As New DataGridTextBoxColumn
            Dim i As Integer
            ' This local hides the class-level sql field, so the field is left untouched.
            Dim sql As String
            ' With an id given, the id must match exactly and the name as a substring; e.g. id
            ' "12" and name "ra" give where id='12' and PatientName like '%ra%'. Single quotes are
            ' doubled so a name like O'Neil stays inside the literal.
            If txtpatientid.Text <> "" Then
                sql = "Select id,patientname,regdate,area,address from View_SearchPatient1"
                sql = sql + " where id="
                sql = sql + "'" + txtpatientid.Text.Trim.Replace("'", "''") + "' and "
                sql = sql + "PatientName like"
                sql = sql + "'%" + txtpatientname.Text.Trim.Replace("'", "''") + "%' ORDER BY ID desc"
            Else
                ' Here the id box is empty, so the id pattern is just '%' and only the name
                ' narrows the rows; with both boxes empty every row of the view is listed, highest
                ' id first.
                sql = "Select id,patientname,regdate,area,address from View_SearchPatient1"
                sql = sql + " where  id like "
                sql = sql + "'" + txtpatientid.Text.Trim.Replace("'", "''") + "%' and "
                sql = sql + "PatientName like"
                sql = sql + "'%" + txtpatientname.Text.Trim.Replace("'", "''") + "%' ORDER BY ID desc"

            End If


            ds = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120
            ' Every column is hidden first, so only the five named below show, whatever else the
            ' view returns.
            For i = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The select list's own spelling: Mono finds a grid column by name only in its own case.
            grdpatientdetails.Columns("id").Visible = True
            grdpatientdetails.Columns("patientname").Visible = True
            grdpatientdetails.Columns("regdate").Visible = True
            grdpatientdetails.Columns("area").Visible = True
            grdpatientdetails.Columns("address").Visible = True
        Catch ex As Exception
            grdpatientdetails.DataSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Runs the query on each change of text, so the list follows every keystroke.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try

            procfindpatientdetails()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click

        Try
            Dim da1 As SqlDataAdapter
            Dim ds1 As DataSet
            Dim row As Integer
            ' Rows.Count - 1 = 0 means exactly one row, and that single match is selected so the
            ' user need not click it.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If

            ' Assumes the active MDI child is a Vaccine form. Any other child makes the cast
            ' throw, and the outer catch reports it.
            ' By Value: Mono's picker reads Text only in its own display format, not a date's text with its time.
            CType(MDIMain.ActiveMdiChild, Vaccine).vaccinedate.Value = Date.Now
            CType(MDIMain.ActiveMdiChild, Vaccine).txtvdays.Text = ""
            CType(MDIMain.ActiveMdiChild, Vaccine).txtvmonths.Text = ""
            CType(MDIMain.ActiveMdiChild, Vaccine).txtvyrs.Text = ""
            ' The grid indexer takes the column name, then the row index, so id and name come from
            ' the current row.
            CType(MDIMain.ActiveMdiChild, Vaccine).patientid.Text = grdpatientdetails("id", grdpatientdetails.CurrentRow.Index).Value.ToString()
            CType(MDIMain.ActiveMdiChild, Vaccine).patienname.Text = grdpatientdetails("patientname", grdpatientdetails.CurrentRow.Index).Value.ToString()
            Try
                da1 = New SqlDataAdapter
                ds1 = New DataSet
                da1 = New SqlDataAdapter("select pid,vaccine,vdate,yrs,months,days from vaccination where pid=@pid", objshelper.con)
                da1.SelectCommand.Parameters.AddWithValue("@pid", grdpatientdetails("id", grdpatientdetails.CurrentRow.Index).Value.ToString())
                ds1.Clear()
                da1.Fill(ds1)
                ' dgvvaccine is rebuilt from scratch, and with no history it is still cleared, so
                ' a previous patient's rows don't remain.
                If ds1.Tables(0).Rows.Count > 0 Then
                    CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows.Clear()
                    For row = 0 To ds1.Tables(0).Rows.Count - 1
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows.Add()
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows(row).Cells("vname").Value = ds1.Tables(0).Rows(row).Item("vaccine").ToString()
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows(row).Cells("vdate").Value = ds1.Tables(0).Rows(row).Item("vdate").ToString()
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows(row).Cells("yrs").Value = ds1.Tables(0).Rows(row).Item("yrs").ToString()
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows(row).Cells("month").Value = ds1.Tables(0).Rows(row).Item("months").ToString()
                        CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows(row).Cells("days").Value = ds1.Tables(0).Rows(row).Item("days").ToString()
                    Next


                Else

                    CType(MDIMain.ActiveMdiChild, Vaccine).dgvvaccine.Rows.Clear()
                End If
                da1 = New SqlDataAdapter("select birthdate from patientmast where id=@id", objshelper.con)
                da1.SelectCommand.Parameters.AddWithValue("@id", grdpatientdetails("id", grdpatientdetails.CurrentRow.Index).Value.ToString())
                ' ds1.Clear removes the vaccination rows but keeps the table, so this Fill puts
                ' the patientmast rows into Tables(0) and Rows(0) is the birthdate row. If no
                ' patientmast row matches, Rows(0) throws and the inner catch shows the message.
                ds1.Clear()
                da1.Fill(ds1)
                If ds1.Tables(0).Rows(0)("birthdate").ToString() <> "" Then


                    CType(MDIMain.ActiveMdiChild, Vaccine).bthpatient.Text = ds1.Tables(0).Rows(0)("birthdate").ToString()
                    ' The age is computed only after bthpatient is set, and before loadvacine
                    ' runs.
                    CType(MDIMain.ActiveMdiChild, Vaccine).ageautocalculate()
                    CType(MDIMain.ActiveMdiChild, Vaccine).loadvacine()
                Else
                    MsgBox("Patient's birthdate is blank. Birthdate is compulsory for vaccination. Please update the patient details in patient registration.")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Reached after the inner catch too, so the picker closes even when the history or
            ' birthdate lookup fails; a failure before the inner Try, such as a failed cast or no
            ' current row, skips this and leaves the picker open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' btnok_Click calls the Vaccine form's ageautocalculate, not this one.
    ''' </summary>
    Sub ageautocalculate()
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectreferpatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means this instance cannot be shown again, so a new one is needed
        ' each time.
        Me.Dispose()
    End Sub

    Private Sub selectvaccinepatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clearing both boxes makes the first search match all patients, so the grid opens with the
    ''' full list before focus goes to the id box.
    ''' </summary>
    Private Sub selectfitnesspatient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            procfindpatientdetails()
            txtpatientid.Focus()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown

        Try
            If (e.KeyCode = Keys.Enter) Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try

            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
