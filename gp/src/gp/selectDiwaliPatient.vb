' A patient picker that searches a patient view as the user types an ID or name, and passes the
' chosen patient's ID and name to the Diwaliwishes form. Load empties both boxes and runs the
' first search, and every text change in either box runs it again. Enter in either box moves focus
' to the grid. OK copies the current row's values out and then closes the form.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class selectdiwalipatient
    Dim objclscommonfun As Object
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New vellenix.Data.SqlHelper
    Public edit As String

    ''' <summary>
    ''' On Enter, the grid's first row is selected and focused. An empty grid makes Rows(0) throw,
    ''' and the empty Catch ignores that.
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
            Dim objadap As New SqlDataAdapter
            Dim dtsrch As New DataSet
            Dim DgridStyle As New DataGridTableStyle
            Dim DgcStyle As New DataGridTextBoxColumn
            Dim sql As String = ""
            Dim i As Integer
            ' Both boxes are prefix filters joined by AND. For example, ID "12" with an empty name
            ' gives "id like '12%' and PatientName like'%'". At most 100 rows come back, highest
            ' ID first. Quotes are doubled so a name like O'Neil stays inside its literal.
            sql = "Select top 100 * from View_SearchPatient1"
            sql = sql + " where  id like "
            sql = sql + "'" + txtpatientid.Text.Trim().Replace("'", "''") + "%' and "
            sql = sql + "PatientName like"
            sql = sql + "'" + txtpatientname.Text.Trim().Replace("'", "''") + "%' ORDER BY ID desc"
            dtsrch = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = dtsrch.Tables(0)
            grdpatientdetails.Columns(1).Width = 120

            ' Every column is hidden first and then five are shown by name. A name the view lacks
            ' throws, and the Catch shows the error in a message box.
            For i = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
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

    ''' <summary>
    ''' Each keystroke runs a new query against the database.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' Rows.Count - 1 = 0 means the grid has exactly one row, so that row is selected.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' Values are read from CurrentRow. If the grid has no rows, CurrentRow is Nothing and
            ' the error goes to the message box. The patient name fills both cmbpatientname and
            ' TextBox1.
            Diwaliwishes.lblpid.Text = grdpatientdetails("ID", grdpatientdetails.CurrentRow.Index).Value.ToString
            Diwaliwishes.cmbpatientname.Text = grdpatientdetails("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
            Diwaliwishes.TextBox1.Text = grdpatientdetails("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub selectdiwalipatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    Private Sub selectfitnesspatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With both boxes empty, the first search filters only by the '%' patterns.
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
