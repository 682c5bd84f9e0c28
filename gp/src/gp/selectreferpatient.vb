Imports System.Data.SqlClient
Imports System.Data
Imports gp.vellenix.Data.SqlHelper
Namespace gp
Public Class selectreferpatient
    Dim objclscommonfun
    ''' <summary>
    ''' Runs the patient search query in procfindpatientdetails; the scalar visit lookups in
    ''' btnok_Click use objshelper instead.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' procfindpatientdetails declares its own local sql, so that method never reads or writes this
    ''' field.
    ''' </summary>
    Dim sql As String = String.Empty
    Dim objshelper As New vellenix.Data.SqlHelper
    Public edit As String

    ''' <summary>
    ''' Enter hands focus to the results by selecting the first row; on an empty grid Rows(0) throws
    ''' and the empty Catch ignores it.
    ''' </summary>
    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub procfindpatientdetails()
        Try
            Dim dt As New SqlDataAdapter
            Dim ds As New DataSet
            Dim m_SQLStatement As New DataGridTableStyle
            Dim gbool As New DataGridTextBoxColumn
            Dim c As Integer
            Dim sql As String

            ' With an ID typed, the ID must match exactly and the name only by prefix; otherwise
            ' the ID clause becomes like '%' and the name matches anywhere. Example: ID empty,
            ' name "Ra" gives id like '%' and PatientName like '%Ra%'. Both branches cap the
            ' result at the 100 highest IDs.
            If txtpatientid.Text <> "" Then
                sql = "Select top 100 * from View_SearchPatient1"
                sql += " where id="
                ' Doubling each single quote keeps the typed text inside the quoted SQL literal.
                sql += "'" + txtpatientid.Text.Trim.Replace("'", "''") + "' and "
                sql += "PatientName like"
                sql += "'" + txtpatientname.Text.Trim.Replace("'", "''") + "%' ORDER BY ID desc"
            Else
                sql = "Select top 100 * from View_SearchPatient1"
                sql += " where  id like "
                sql += "'" + txtpatientid.Text.Trim.Replace("'", "''") + "%' and "
                sql += "PatientName like"
                sql += "'%" + txtpatientname.Text.Trim.Replace("'", "''") + "%' ORDER BY ID desc"
            End If

            ds = objsqlhelper.funselectstatement(sql, "table1")


            ' Only the first table of the returned DataSet is bound; rebinding replaces the
            ' previous results on each search.
            grdpatientdetails.DataSource = ds.Tables(0)


            grdpatientdetails.Columns(1).Width = 120

            ' Every column is hidden first, so only the five columns named below stay visible,
            ' whatever else the view returns.
            For c = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(c).Visible = False

                grdpatientdetails.Columns(c).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next c
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True

        Catch ex As Exception
            ' Any failure, such as a query error or a missing column name, leaves the grid unbound
            ' rather than showing stale rows.
            grdpatientdetails.DataSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Each keystroke in either box reruns the full query.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try

            ' When the grid holds exactly one row it is selected; the values below are still read
            ' through CurrentRow.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' Copies ID and name into the Refferingletter form, and the name is written to both of
            ' its name fields.
            Refferingletter.lblpid.Text = grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
            Refferingletter.cmbpatientname.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
            Refferingletter.TextBox1.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
            ' Takes the patient's highest visit ID, which the next query uses to fetch that
            ' visit's final diagnosis.
            Dim aj As String = objshelper.ExecuteScalarValue(strCon, "SELECT max (id) FROM VisitDetails where patientid=" + grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString)
            Refferingletter.txtfinaldignosis.Text = objshelper.ExecuteScalarValue(strCon, "select VisitFianlDiagnosis from visitdetails where id=" + aj)
            Me.Close()

        Catch ex As Exception
            ' Any lookup failure is shown to the user and the form stays open, because Close is
            ' never reached.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub selectreferpatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the form as soon as it closes.
        Me.Dispose()
    End Sub

    Private Sub selectreferpatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears both search boxes and runs an unfiltered search, so the grid opens on the newest
    ''' patients and focus starts in the ID box.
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


    ''' <summary>
    ''' Works like the ID box: Enter selects the first result and moves focus to the grid.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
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
