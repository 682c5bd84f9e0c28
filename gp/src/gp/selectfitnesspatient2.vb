' A patient picker dialog that lists at most 100 rows from View_SearchPatient1, filtered by the
' typed id and name and sorted by newest ID first. Every change to either text box reruns the same
' query and rebinds the grid. OK copies the current row's ID, PatientName and Age into the
' fitnesscertificate2 form, clears that form's other measurement fields, and closes this dialog.
' Escape or Cancel closes it without copying anything.
Option Explicit On

Imports gp.vellenix.Data

Namespace gp
Public Class selectfitnesspatient2
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New SqlHelper
    Public edit As String
    Private Sub txtpatientid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try

            ' Enter moves the user from typing into the grid. If the grid has no rows, Rows(0)
            ' throws, the empty catch swallows it, and focus stays in the box.
            If e.KeyCode = Keys.Enter Then
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()

            End If

        Catch ex As Exception

        End Try

    End Sub
    Sub procfindpatientdetails()
        Try
            Dim da As New SqlClient.SqlDataAdapter()
            Dim ds As New DataSet()
            Dim tsm As New DataGridTableStyle()
            Dim n As New DataGridTextBoxColumn
            Dim sql As String
            ' A typed id must match exactly, and the name must match as a prefix. For example, id
            ' 12 and name Ra give "where id='12' and PatientName like'Ra%'".
            If txtpatientid.Text <> "" Then
                sql = "Select top 100 * from View_SearchPatient1"
                ' Each single quote is doubled so the typed text stays inside the SQL literal:
                ' O'Neil becomes O''Neil.
                sql = sql & " where id=" & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "' and "
                sql = sql & "PatientName like" & "'" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY ID desc"

            Else

                ' With the id box empty, "id like '%'" accepts every non-null id, and the name is
                ' matched anywhere in the text, so name Ra gives "like'%Ra%'".
                sql = "Select top 100 * from View_SearchPatient1"
                sql = sql & " where  id like " & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & "PatientName like" & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY ID desc"

            End If

            grdpatientdetails.DataSource = Nothing
            ds = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120
            Dim i As Integer
            ' Every column is hidden first and then only five are shown. Other view columns such
            ' as Age stay bound and readable by btnok_Click without being displayed.
            For i = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The view's own spelling: Mono looks grid columns up by name with case. A name
            ' missing from the view throws, and the empty catch leaves the remaining columns hidden.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtpatientid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            ' Each keystroke runs a new database query through procfindpatientdetails.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' When the grid holds exactly one row, that row is selected. The values below are
            ' still read from CurrentRow, not from the selection.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' Fields left over from an earlier patient are cleared before the new patient's values
            ' are filled in.
            fitnesscertificate2.cmbgender.Text = ""

            fitnesscertificate2.txtage.Text = ""
            fitnesscertificate2.txttime.Text = ""
            fitnesscertificate2.txtmark.Text = ""
            fitnesscertificate2.txtheight.Text = ""
            fitnesscertificate2.txtweight.Text = ""
            fitnesscertificate2.txtbmi.Text = ""
            fitnesscertificate2.txtpulse.Text = ""
            fitnesscertificate2.txtbp.Text = ""
            fitnesscertificate2.cmbblood.Text = ""

            ' The date is written as two-digit day, two-digit month and four-digit year, separated
            ' by slashes.
            fitnesscertificate2.dtcdate.Text = Now.ToString("dd/MM/yyyy")
            ' If no row is current, CurrentRow is Nothing and this line throws. The catch then
            ' shows the message, and the dialog stays open.
            fitnesscertificate2.lblpid.Text = grdpatientdetails("ID", grdpatientdetails.CurrentRow.Index).Value.ToString()
            fitnesscertificate2.txtpatient.Text = grdpatientdetails("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString()

            ' Age must exist as a column in the view. A database null gives an empty string
            ' through ToString, which leads to the Else branch.
            If grdpatientdetails("Age", grdpatientdetails.CurrentRow.Index).Value.ToString() <> "" Then
                fitnesscertificate2.txtage.Text = grdpatientdetails("Age", grdpatientdetails.CurrentRow.Index).Value.ToString()

            Else

                fitnesscertificate2.txtage.Text = ""

            End If
          
            fitnesscertificate2.edit = ""

            ' The dialog closes only after every value above has been copied without an exception.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub selectfitnesspatient2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub selectfitnesspatient2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub selectfitnesspatient2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing the boxes fires TextChanged only if they held text. The explicit call below
            ' fills the grid even when both boxes were already empty.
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
