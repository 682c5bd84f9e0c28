' Patient lookup dialog that searches View_SearchPatient1 on each keystroke in the ID or name box
' and shows up to 100 matches, newest ID first, in a grid. Load clears both boxes and runs a
' search, so the grid starts with the latest patients. Enter in either box selects the first row
' and moves focus to the grid. OK copies the current row's ID and PatientName into frmMain's
' lblpid and ComboBoxEx1 and closes; Escape or Cancel closes without copying.
Imports gp.vellenix.Data.SqlHelper
Imports System.Data.SqlClient
Namespace gp
Public Class selectcustompatient

    Dim objclscommonfun
    ''' <summary>
    ''' Database helper used by procfindpatientdetails for every search.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New gp.vellenix.Data.SqlHelper

    Public edit As String

    Private Sub txtpatientid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' If the search returned no rows, Rows(0) throws and the empty Catch ignores the
                ' key.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub procfindpatientdetails()
        Try

            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim mstylepatient As DataGridTableStyle = New DataGridTableStyle
            Dim mcolpatientdetails As DataGridTextBoxColumn = New DataGridTextBoxColumn
            Dim sql As String

            ' With an ID typed, the ID must match exactly and the name only by prefix; with ID
            ' "12" and name "Ra" the filter is id='12' and PatientName like'Ra%'. With no ID, id
            ' like '%' admits every ID and the name may match anywhere, as in like'%Ra%'.
            If txtpatientid.Text <> "" Then
                sql = "Select top 100 * from View_SearchPatient1"
                sql = sql & " where id="
                ' Doubling single quotes keeps a name such as O'Neil inside its SQL literal as
                ' O''Neil.
                sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "'" & " and "
                sql = sql & "PatientName like"
                sql = sql & "'" & txtpatientname.Text.Trim.Replace("'", "''") & "%'" & " ORDER BY ID desc"
            Else
                sql = "Select top 100 * from View_SearchPatient1"
                sql = sql & " where  id like "
                sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%'" & " and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%'" & " ORDER BY ID desc"
            End If

            ' The result's first table is bound straight to the grid, replacing the previous
            ' search's rows.
            ds = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120

            ' Every column is hidden first so only the five named below remain visible, whatever
            ' else the view returns.
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' These names must exist in View_SearchPatient1. A missing one throws after every
            ' column is already hidden, and the Catch leaves the grid blank.
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("Area").Visible = True
            grdpatientdetails.Columns("Address").Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtpatientid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            ' Each change to the text reruns the database query.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

   
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' Rows.Count - 1 = 0 means exactly one row, which is then marked selected. The values
            ' are read from CurrentRow, so with no rows the error is shown and the form stays
            ' open.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' Column names are used rather than positions, so the view's column order does not
            ' matter here.
            frmMain.lblpid.Text = grdpatientdetails.Item("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
            frmMain.ComboBoxEx1.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub selectcustompatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed on close, so a closed instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub selectcustompatient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles the form's Load event despite the handler's name.
    ''' </summary>
    Private Sub selectfitnesspatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub txtpatientname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Same Enter behaviour as the ID box, including the silent failure on an empty
                ' grid.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try
            ' Name filtering uses the current ID text too, so both boxes always narrow the same
            ' query.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
