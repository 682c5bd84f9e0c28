' Patient search screen that fills a grid from View_SearchPatient1 and opens other screens for the
' chosen row. Button5_Click is the main search, reached from its button, F4 or Enter in either ID
' box. It builds exact-match or per-word queries, and when none of its cases apply it falls back
' to procfindpatientdetails, the general prefix/contains search that Load and the clear button
' also run. Both searches hide every grid column and then show ID, PatientName, Familyid and
' Familyname. Enter or double-click on a row, or the select buttons, pass that row's IDs and names
' into new MDI child forms.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports gp.vellenix.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Namespace gp
Public Class Paidunpaid
    ''' <summary>
    ''' One helper instance serves both the grid queries and the background colour lookup in Paint.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing is returned unchanged.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Empties the ID and patient-name boxes and disposes the form once it has closed; any error in
    ''' doing so is ignored.
    ''' </summary>
    Private Sub Paidunpaid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            TXTFID.Text = ""
            TXTPID.Text = ""
            TXTPNAME.Text = ""
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Paidunpaid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form and F4 runs the same search as Button5; code 13 and 27
            ' elsewhere in this form are Enter and Escape.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.F4 Then
                Button5_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Paidunpaid_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub Paidunpaid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fills the grid with the general search using whatever the filter boxes hold at load,
            ' then puts the cursor in the patient ID box.
            procfindpatientdetails()
            TXTPID.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Paidunpaid_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            ' Covers the whole form: the gradient runs diagonally from Beige to a colour stored as
            ' an integer ARGB value in the setting row with id 2.
            Dim r As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim b As Brush

            ' Linear gradient.
            b = New _
                LinearGradientBrush(r, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), LinearGradientMode.ForwardDiagonal)
            ' The setting is queried on every repaint; if the query or the integer conversion
            ' fails, the Catch skips the fill and the form keeps its default background.
            e.Graphics.FillRectangle(b, r)
            b.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' General search: patient ID and family ID match as prefixes, family name and patient name
    ''' match anywhere, and all four filters must hold. The newest 300 rows by ID are returned.
    ''' </summary>
    Public Sub procfindpatientdetails()
        Try

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim ts As New DataGridTableStyle
            Dim tbccname As New DataGridTextBoxColumn
            Dim stSQL As String
            stSQL = "Select top 300 * from View_SearchPatient1"
            stSQL = stSQL & " where  id like "
            ' Each value is trimmed and then quoted, so an empty box gives LIKE '%' and does not
            ' narrow the search.
            stSQL = stSQL & "'" & SqlText(TXTPID.Text.Trim) & "%' and "
            stSQL = stSQL & "Familyid like '" & SqlText(TXTFID.Text.Trim) & "%' and "
            stSQL = stSQL & "Familyname like '%" & SqlText(txtfamilyname.Text.Trim) & "%' and "
            stSQL = stSQL & "PatientName like"
            stSQL = stSQL & "'%" & SqlText(TXTPNAME.Text.Trim) & "%' ORDER BY ID DESC"
            ds = objsqlhelper.funselectstatement(stSQL, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            ' Column 1 is the only one given a fixed width; the loop after it hides every column
            ' and sets each to size to its cells before the four search columns are shown again.
            grdpatientdetails.Columns(1).Width = 120
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("Familyid").Visible = True
            grdpatientdetails.Columns("Familyname").Visible = True
        Catch ex As Exception
            ' Unlike the other handlers, search errors are shown to the user with the exception
            ' text.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TXTPID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTPID.KeyDown
        Try
            ' Enter in the patient ID box runs the full search.
            If e.KeyCode = 13 Then
                Button5_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TXTFID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTFID.KeyDown
        Try
            ' Enter in the family ID box runs the full search as well.
            If e.KeyCode = 13 Then
                Button5_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Needs a selected row, but reads its values from CurrentRow; any failure while
            ' opening the cash receive form shows the select-patient prompt.
            If grdpatientdetails.SelectedRows.Count > 0 Then
                Dim rst As New Cashreceive
                rst.MdiParent = MDIMain
                rst.Dock = DockStyle.Fill
                ' The new Cashreceive form gets the row's patient ID and name before it is shown.
                rst.txtpid.Text = grdpatientdetails.CurrentRow.Cells("id").Value
                rst.txtpname.Text = grdpatientdetails.CurrentRow.Cells("Patientname").Value
                rst.Show()
            End If
        Catch ex As Exception
            MsgBox("Please select patient")
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking cell content opens cash receive for the current row; any error is ignored.
    ''' </summary>
    Private Sub grdpatientdetails_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdpatientdetails.CellContentDoubleClick
        Try
            Dim rst As New Cashreceive
            rst.MdiParent = MDIMain
            rst.Dock = DockStyle.Fill
            rst.txtpid.Text = grdpatientdetails.CurrentRow.Cells("id").Value
            rst.txtpname.Text = grdpatientdetails.CurrentRow.Cells("Patientname").Value
            rst.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdpatientdetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdpatientdetails.KeyDown
        Try
            ' Enter in the grid opens cash receive for the current row, the same as Button1;
            ' Escape closes this form.
            If e.KeyCode = 13 Then
                Dim rst As New Cashreceive
                rst.MdiParent = MDIMain
                rst.Dock = DockStyle.Fill
                rst.txtpid.Text = grdpatientdetails.CurrentRow.Cells("id").Value
                rst.txtpname.Text = grdpatientdetails.CurrentRow.Cells("Patientname").Value
                rst.Show()
            End If
            If e.KeyCode = 27 Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Opens the Cash_Print form as an MDI child filling the main window, with whichrpt set
            ' to "detail" before Show.
            Dim cash As New Cash_Print
            cash.MdiParent = MDIMain
            cash.Dock = DockStyle.Fill
            cash.whichrpt = "detail"
            cash.Show()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' And evaluates both sides, so with no current row the family-name test throws and the
            ' Catch shows the select-family prompt. A row with a blank family name gets the
            ' no-family-account message.
            If grdpatientdetails.SelectedRows.Count > 0 And Not grdpatientdetails.CurrentRow.Cells("familyname").Value.ToString = "" Then
                Dim rst As New familyaccount
                rst.MdiParent = MDIMain
                rst.Dock = DockStyle.Fill
                ' The family account form is given the row's family ID and family name.
                rst.TXTFID.Text = grdpatientdetails.CurrentRow.Cells("familyid").Value
                rst.txtfamilyname.Text = grdpatientdetails.CurrentRow.Cells("familyname").Value
                rst.Show()
            Else
                MsgBox("No family account of the selected patient")
            End If
        Catch ex As Exception
            MsgBox("Please select family")
        End Try

    End Sub
    'Use when there are two words search for one column TXTPNAME
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim ts As New DataGridTableStyle
            Dim tbccname As New DataGridTextBoxColumn
            Dim PNAME As String
            PNAME = TXTPNAME.Text.Trim
            ' Splitting on spaces with empty entries removed turns "  ann  marie lee smith" into
            ' four words. pname1 to pname3 then take ann, marie and lee, and any word after the
            ' third is not searched.
            Dim name As String() = PNAME.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim Size As Integer
            Dim x As String
            Dim pname1 As String
            Dim pname2 As String
            Dim pname3 As String
            Dim sql As String
            Size = 0
            ' Counts the words; the result is the same as name.Length.
            For Each x In name
                Size = Size + 1
            Next
            If Size = 1 Then
                pname1 = name(0).ToString
            End If
            If Size = 2 Then
                pname1 = name(0).ToString
                pname2 = name(1).ToString
            End If
            If Size >= 3 Then
                pname1 = name(0).ToString
                pname2 = name(1).ToString
                pname3 = name(2).ToString
            End If
            ' Patient ID only: the ID must match exactly, while family ID (empty here, so '%'),
            ' family name and patient name still apply as LIKE filters.
            If TXTFID.Text = "" And Not TXTPID.Text = "" Then
                sql = "Select top 300 * from View_SearchPatient1"
                sql = sql & " where  id ="
                sql = sql & "'" & SqlText(TXTPID.Text.Trim) & "' and "
                sql = sql & "Familyid like '" & SqlText(TXTFID.Text.Trim) & "%' and "
                sql = sql & "Familyname like '%" & SqlText(txtfamilyname.Text.Trim) & "%' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & SqlText(TXTPNAME.Text.Trim) & "%' ORDER BY ID DESC"
            ElseIf Not TXTFID.Text = "" And TXTPID.Text = "" Then
                sql = "Select top 300 * from View_SearchPatient1"
                sql = sql & " where id like "
                sql = sql & "'" & SqlText(TXTPID.Text.Trim) & "%' and "
                sql = sql & "Familyid ='" & SqlText(TXTFID.Text.Trim) & "' and "
                sql = sql & "Familyname like '%" & SqlText(txtfamilyname.Text.Trim) & "%' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & SqlText(TXTPNAME.Text.Trim) & "%' ORDER BY ID DESC"
            ElseIf Not TXTFID.Text = "" And Not TXTPID.Text = "" Then
                sql = "Select top 300 * from View_SearchPatient1"
                sql = sql & " where id ="
                sql = sql & "'" & SqlText(TXTPID.Text.Trim) & "' and "
                sql = sql & "Familyid ='" & SqlText(TXTFID.Text.Trim) & "' and "
                sql = sql & "Familyname like '%" & SqlText(txtfamilyname.Text.Trim) & "%' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & SqlText(TXTPNAME.Text.Trim) & "%' ORDER BY ID DESC"
            ElseIf TXTFID.Text = "" And TXTPID.Text = "" And Not txtfamilyname.Text = "" And TXTPNAME.Text = "" Then
                sql = "Select top 300 * from View_SearchPatient1 where "
                sql = sql & "Familyname like '%" & SqlText(txtfamilyname.Text.Trim) & "%' ORDER BY ID DESC"
            ElseIf TXTFID.Text = "" And TXTPID.Text = "" And txtfamilyname.Text = "" And Not TXTPNAME.Text = "" Then
                If Not pname1 = "" And pname2 = "" And pname3 = "" Then
                    sql = "Select top 300 * from View_SearchPatient1 where "
                    sql = sql & "PatientName like"
                    sql = sql & "'%" & SqlText(pname1) & "%' ORDER BY ID DESC"
                ElseIf Not pname1 = "" And Not pname2 = "" And pname3 = "" Then
                    sql = "Select top 300 * from View_SearchPatient1 where "
                    sql = sql & "PatientName like"
                    sql = sql & "'%" & SqlText(pname1) & "%' and "
                    sql = sql & "PatientName like '%" & SqlText(pname2) & "%'  ORDER BY ID DESC"
                ElseIf Not pname1 = "" And Not pname2 = "" And Not pname3 = "" Then
                    sql = "Select top 300 * from View_SearchPatient1 where "
                    sql = sql & "PatientName like "
                    sql = sql & "'%" & SqlText(pname1) & "%' and "
                    sql = sql & "PatientName like '%" & SqlText(pname2) & "%' and "
                    sql = sql & "PatientName like '%" & SqlText(pname3) & "%'  ORDER BY ID DESC"
                End If
            End If
            ' No branch above (both names, no box, or a name of spaces): the general search.
            If sql = "" Then
                procfindpatientdetails()
                Exit Sub
            End If
            ' The result table replaces the grid's data source and the columns are hidden and
            ' reshown as in the general search.
            ds = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("ID").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("Familyid").Visible = True
            grdpatientdetails.Columns("Familyname").Visible = True
            ' Selects the first row and focuses the grid so Enter opens cash receive at once. With
            ' no rows, Rows(0) throws and the Catch shows the exception text.
            grdpatientdetails.Rows(0).Selected = True
            grdpatientdetails.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' Same steps as Button1: opens cash receive for the current row when a row is
            ' selected.
            If grdpatientdetails.SelectedRows.Count > 0 Then
                Dim rst As New Cashreceive
                rst.MdiParent = MDIMain
                rst.Dock = DockStyle.Fill
                rst.txtpid.Text = grdpatientdetails.CurrentRow.Cells("id").Value
                rst.txtpname.Text = grdpatientdetails.CurrentRow.Cells("Patientname").Value
                rst.Show()
            End If
        Catch ex As Exception
            MsgBox("Please select patient")
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' Opens FormUnpaidGrid as a docked MDI child with whichrpt set to "detail".
            Dim cash As New FormUnpaidGrid
            cash.MdiParent = MDIMain
            cash.Dock = DockStyle.Fill
            cash.whichrpt = "detail"
            cash.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ' Clears all four filter boxes and reruns the general search, which then matches every
            ' row and returns the newest 300.
            TXTFID.Text = ""
            txtfamilyname.Text = ""
            TXTPID.Text = ""
            TXTPNAME.Text = ""
            procfindpatientdetails()

        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
