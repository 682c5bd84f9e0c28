' A patient picker that lists up to 100 rows from View_SearchPatient1 in a grid and passes the
' chosen patient to the Sickness form. Load clears both search boxes and runs the search, and
' every change to the ID or name box runs it again. Enter in either box selects the first grid row
' and moves focus to the grid. OK copies the current row's ID and name into Sickness, fetches the
' final diagnosis of that patient's latest visit, then closes. Escape and Cancel close without
' copying anything.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class selectsicknesspatient
    Dim objclscommonfun As Object
    Dim objsqlhelper As New SqlHelper()
    Private sql As String = String.Empty
    Dim objshelper As New SqlHelper()
    Public edit As String
    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub
   
    ''' <summary>
    ''' Builds one of two queries. With an ID typed, it needs an exact ID match and a name that
    ''' starts with the name text. With the ID box empty, the ID clause becomes like '%' and the
    ''' name may match anywhere. Single quotes are doubled so a typed apostrophe stays inside the
    ''' string literal. Results are sorted newest ID first.
    ''' </summary>
    Public Sub procfindpatientdetails()
        
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim grid As New DataGridTableStyle()
            Dim txt As New DataGridTextBoxColumn
            Dim sqlstring As String

            If txtpatientid.Text <> "" Then

                sqlstring = "Select top 100 * from View_SearchPatient1"
                sqlstring &= " where id="
                sqlstring = sqlstring & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "' and "
                sqlstring = sqlstring & "PatientName like"
                sqlstring = sqlstring & "'" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY ID desc"

            Else

                ' Example: ID empty and name "ann" gives where id like '%' and PatientName
                ' like'%ann%'.
                sqlstring = "Select top 100 * from View_SearchPatient1"
                sqlstring &= " where  id like "
                sqlstring = sqlstring & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%' and "
                sqlstring = sqlstring & "PatientName like"
                sqlstring = sqlstring & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY ID desc"
        
            End If
            ds = objsqlhelper.funselectstatement(sqlstring, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120

            ' Every column is hidden and sized to its content, then only the five named columns
            ' below are shown again.
            For k As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(k).Visible = False
                grdpatientdetails.Columns(k).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next

            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True
        Catch ex As Exception
            ' Any failure clears the grid, so rows from an earlier search are not left on screen.
            grdpatientdetails.DataSource = Nothing
        End Try
    End Sub

    Private Sub txtpatientid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' True when the grid holds exactly one row; that row is then marked as selected.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            With My.Forms.Sickness
                ' Reads the values from the grid's current row, not from the selection.
                .lblpid.Text = grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
                .cmbpatientname.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                .TextBox2.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                ' The highest VisitDetails id for the patient is taken as the latest visit. The
                ' next line uses that id to fetch the VisitFianlDiagnosis text shown in TextBox1.
                Dim dd As String = CStr(objshelper.ExecuteScalarValue(SqlHelper.strCon, "SELECT max (id) FROM VisitDetails where patientid=" & grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString))
                .TextBox1.Text = CStr(objshelper.ExecuteScalarValue(SqlHelper.strCon, "select VisitFianlDiagnosis from visitdetails where id=" & dd))

            End With
            Me.Close()
        Catch ex As Exception
            ' On error the message is shown, and the form stays open because Close is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub selectsicknesspatient_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form once it has closed, whether it was closed by OK, Cancel or Escape.
        Me.Dispose()
    End Sub

    Private Sub selectsicknesspatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub selectfitnesspatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Empty boxes give the broadest search before the user types anything.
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
            If e.KeyCode = Keys.Enter Then
                ' If the grid is empty, Rows(0) throws, the exception is swallowed, and Enter does
                ' nothing.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the database query again on every keystroke in the name box.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
