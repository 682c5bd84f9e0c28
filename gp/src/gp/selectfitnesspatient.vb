' A patient lookup dialog that lists up to 100 patients from a search view and filters them live
' as an ID or name is typed. Each keystroke in either box reruns the query. Enter moves focus to
' the grid, and OK copies the current row into a certificate form chosen by the public `what`
' field. For "fitness" it also fetches the patient's latest visit diagnosis through a
' parameterized scalar helper, and for "xray" it fills the next certificate number. Callers must
' set `what` before OK is pressed, because any other value leaves the dialog open with nothing
' copied.
Imports gp.vellenix.Data

Namespace gp
Public Class selectfitnesspatient
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New SqlHelper
    Public edit As String
    ''' <summary>
    ''' Read only by btnok_Click, where exactly "fitness" or "xray" picks the target form.
    ''' </summary>
    Public what As String

    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' With an empty grid, Rows(0) throws and the empty Catch swallows it, so focus
                ' stays in the text box.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub procfindpatientdetails()
        Dim sqlda As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim datagrid As DataGridTableStyle
        Dim textcolumn As DataGridTextBoxColumn
        Dim cnt As Integer

        Try
            datagrid = New DataGridTableStyle
            textcolumn = New DataGridTextBoxColumn
            Dim name As String

            ' A typed ID must match exactly and the name acts as a prefix. With no ID, both
            ' patterns become wildcards, so empty boxes list the newest 100 rows by ID. The test
            ' uses the untrimmed text but the parameters are trimmed, so an ID of only spaces
            ' takes the exact-match branch with an empty @id.
            If txtpatientid.Text <> "" Then
                name = "Select top 100 * from View_SearchPatient1"
                name = name & " where id="
                name = name & "@id and "
                name = name & "PatientName like "
                name = name & "@name + '%' ORDER BY ID desc"
            Else
                name = "Select top 100 * from View_SearchPatient1"
                name = name & " where  id like "
                name = name & "@id + '%' and "
                name = name & "PatientName like "
                name = name & "'%' + @name + '%' ORDER BY ID desc"

            End If
            ' Fill opens and closes the connection itself, so no explicit Open is needed here.
            Using con As New SqlClient.SqlConnection(SqlHelper.strCon)
                Using cmd As New SqlClient.SqlCommand(name, con)
                    cmd.Parameters.AddWithValue("@id", txtpatientid.Text.Trim)
                    cmd.Parameters.AddWithValue("@name", txtpatientname.Text.Trim)
                    sqlda.SelectCommand = cmd
                    sqlda.Fill(ds, "table1")
                End Using
            End Using
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120

            ' Every column is hidden first, then five are shown by name; if the view lacks one of
            ' them, the lookup returns Nothing and the resulting exception clears the grid.
            For cnt = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(cnt).Visible = False
                grdpatientdetails.Columns(cnt).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True

        Catch ex As Exception
            ' Any failure leaves an empty grid and shows no message.
            grdpatientdetails.DataSource = Nothing
        End Try
    End Sub

    Private Sub txtpatientid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            ' Runs a full database query on every keystroke.
            procfindpatientdetails()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' When the grid holds exactly one row it is marked selected, but the reads below take
            ' their values from CurrentRow.
            If (grdpatientdetails.Rows.Count - 1) = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            If what = "fitness" Then

                ' These writes go to the default instance of Fitness_Certificate, so the caller
                ' must show that same instance to see them.
                Fitness_Certificate.lblpid.Text = grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
                Fitness_Certificate.cmbpatientname.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                Fitness_Certificate.TextBox2.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                Dim v1 As String
                ' Finds the highest visit ID for the patient; Convert.ToString turns a DBNull
                ' result into an empty string.
                v1 = Convert.ToString(funscalarvalue("SELECT max (id) FROM VisitDetails where patientid=@id", grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value))
                ' Copies the diagnosis of that latest visit into TextBox1.
                Fitness_Certificate.TextBox1.Text = Convert.ToString(funscalarvalue("select VisitFianlDiagnosis from visitdetails where id=@id", v1))


                ' Closing raises FormClosed, which disposes the dialog.
                Me.Close()
            ElseIf what = "xray" Then

                Formxraycertificate.TextBoxPID.Text = grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
                Formxraycertificate.TextBoxPName.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                Formxraycertificate.TextBoxCNo.Text = objshelper.ExecuteScalarValue(SqlHelper.strCon, "SELECT max(id) FROM certificate")
                ' The next certificate number is the current maximum plus one, for example 41
                ' becomes 42; with no certificate yet the maximum is empty and the first is 1.
                Formxraycertificate.TextBoxCNo.Text = Val(Formxraycertificate.TextBoxCNo.Text) + 1
                Me.Close()

            End If
        Catch ex As Exception
            ' Errors such as having no current row are shown, and the dialog stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function funscalarvalue(ByVal query As String, ByVal idvalue As Object) As Object
        Using con As New SqlClient.SqlConnection(SqlHelper.strCon)
            Using cmd As New SqlClient.SqlCommand(query, con)
                ' A Nothing value is replaced with DBNull, because ADO.NET only sends SQL NULL for
                ' DBNull.
                cmd.Parameters.AddWithValue("@id", If(idvalue, DBNull.Value))
                con.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Sub selectfitnesspatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub selectfitnesspatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectfitnesspatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If either box held text, clearing it raises TextChanged and runs the query; the
            ' explicit call below fills the grid even when both boxes were already empty.
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            Call procfindpatientdetails()
            txtpatientid.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
        End Try

    End Sub
End Class
End Namespace
