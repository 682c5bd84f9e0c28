' Searches family records in family_View by id, name and address, lists the matches in a grid, and
' copies the chosen id and name into a patient registration or OPD form. Each filter box change
' rebuilds the query parameters and reruns procfindpatientdetails. That method uses the helper's
' shared connection, binds the first result table and shows only the id, Name, address and area
' columns. The caller sets which before showing the form. Enter, Button1 or a double-click then
' writes the current row to the target form and closes this one.
Imports System.Data.SqlClient
Namespace gp
Public Class SearchFamily
    Dim sql As String = String.Empty
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' 0 sends the selection to PatientReg and 1 to the active MDI child as an OPD form; any other
    ''' value closes the form without copying anything.
    ''' </summary>
    Public which As Integer
    Public fname As String
    Private Sub SearchFamily_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SearchFamily_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub SearchFamily_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the caller filled the name box before showing the form, this lists names
            ' containing that text anywhere; otherwise a row matches when any one of the three
            ' fields starts with its box text. Either way at most 150 rows come back.
            If txtfamilyname.Text <> "" Then
                procfindpatientdetails("Select Top 150 * from family_View where Name like '%' + @name + '%'", FilterParameters())
            Else
                procfindpatientdetails("Select Top 150 * from family_View where id like @id + '%' or Name like @name + '%' or address like @address + '%'", FilterParameters())
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim regBrush As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient's end colour is read from the setting row with id 2 as an ARGB integer
            ' on every repaint. A failed query or conversion is ignored, so the background is then
            ' left unpainted.
            Using cntrlGradient As New System.Drawing.Drawing2D.LinearGradientBrush(regBrush, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(cntrlGradient, regBrush)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A new array is built on every call because a SqlParameter can belong to only one command's
    ''' collection at a time. Name and address are trimmed; id is passed as typed.
    ''' </summary>
    Private Function FilterParameters() As SqlParameter()
        Return New SqlParameter() { _
            New SqlParameter("@id", txtfamilyid.Text), _
            New SqlParameter("@name", txtfamilyname.Text.Trim), _
            New SqlParameter("@address", txtaddress.Text.Trim)}
    End Function

    ''' <summary>
    ''' This overload passes an empty parameter array, so the query must not contain any @
    ''' placeholders.
    ''' </summary>
    Sub procfindpatientdetails(ByVal STRQUERY As String)
        procfindpatientdetails(STRQUERY, New SqlParameter() {})
    End Sub

    Private Sub procfindpatientdetails(ByVal STRQUERY As String, ByVal parameters As SqlParameter())
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Try
                ' The connection lives on objsqlhelper and is kept open between searches. An error
                ' while opening it is swallowed here and shows up from Fill instead.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
            Catch ex As Exception
            End Try
            da = New SqlDataAdapter(STRQUERY, objsqlhelper.con)
            da.SelectCommand.Parameters.AddRange(parameters)
            ds.Clear()
            ' Unbinding first makes the grid build its columns afresh from the new table.
            grdfamily.DataSource = Nothing
            da.Fill(ds)
            grdfamily.DataSource = ds.Tables(0)
            grdfamily.Columns(1).Width = 120
            Dim i As Integer
            ' Every column is hidden and then only the four below are shown. If the view lacks one
            ' of these names, the lookup throws and the message box reports it.
            For i = 0 To grdfamily.Columns.Count - 1
                grdfamily.Columns(i).Visible = False
                grdfamily.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            grdfamily.Columns("id").Visible = True
            ' The view names it Name; Mono looks grid columns up by name with case.
            grdfamily.Columns("Name").Visible = True
            grdfamily.Columns("address").Visible = True
            grdfamily.Columns("area").Visible = True
            grdfamily.Columns("id").HeaderText = "ID"
            grdfamily.Columns("Name").HeaderText = "Name"
            grdfamily.Columns("address").HeaderText = "Address"
            grdfamily.Columns("area").HeaderText = "Area"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtfamilyid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfamilyid.TextChanged
        Try
            If txtfamilyid.Text <> "" Then
                ' With an id entered, the id must match exactly while name and address stay
                ' "contains" filters. Typing 12 shows id 12 but not 120.
                procfindpatientdetails("Select Top 100  * from family_View where id=@id AND Name like '%' + @name + '%' AND address like '%' + @address + '%'", FilterParameters())
            Else
                procfindpatientdetails("Select  Top 100  * from family_View where  id like '%' + @id + '%' AND Name like '%' + @name + '%' AND address like '%' + @address + '%'", FilterParameters())
            End If
            ' Selects the first row; when nothing matches, Rows(0) throws and the empty catch
            ' ignores it.
            grdfamily.Rows(0).Selected = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtfamilyname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfamilyname.TextChanged
        Try

            ' Name edits always do a "contains" match on the id, so an id typed earlier is treated
            ' as a fragment here, not as an exact key.
            procfindpatientdetails("Select  Top 100  * from family_View where  id like '%' + @id + '%' AND Name like '%' + @name + '%' AND address like '%' + @address + '%'", FilterParameters())

            grdfamily.Rows(0).Selected = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This handler is wired to the address box and runs the same three-way "contains" query.
    ''' </summary>
    Private Sub txtarea_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged
        Try
            procfindpatientdetails("Select  Top 100  * from family_View where  id like '%' + @id + '%' AND Name like '%' + @name + '%' AND address like '%' + @address + '%'", FilterParameters())
            grdfamily.Rows(0).Selected = True


        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdfamily_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdfamily.CellDoubleClick
        Try
            If which = 0 Then
                ' The values come from the grid's current row and are assigned to the Text
                ' properties through implicit conversion.
                PatientReg.txtfamilyid.Text = grdfamily.CurrentRow.Cells("ID").Value
                PatientReg.cmbfamilyname.Text = grdfamily.CurrentRow.Cells("Name").Value
            ElseIf which = 1 Then
                Dim opdobj As OPD
                ' The active MDI child is assumed to be an OPD form; if it is not, the cast
                ' throws, the catch swallows it, and this form stays open.
                opdobj = MDIMain.ActiveMdiChild
                opdobj.txtfamilyid.Text = grdfamily.CurrentRow.Cells("ID").Value
                opdobj.cmbfamilyname.Text = grdfamily.CurrentRow.Cells("Name").Value
            End If
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdfamily_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdfamily.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter reuses the confirm handler, passing e for both arguments, which that
                ' handler does not read.
                Button1_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdfamily_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdfamily.MouseDoubleClick
        Try
            ' A double-click anywhere on the grid takes the current row, not only a double-click
            ' on a cell.
            Button1_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdfamily_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grdfamily.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If which = 0 Then
                PatientReg.txtfamilyid.Text = grdfamily.CurrentRow.Cells("ID").Value
                PatientReg.cmbfamilyname.Text = grdfamily.CurrentRow.Cells("Name").Value
            ElseIf which = 1 Then

                Dim opdobj As OPD
                opdobj = MDIMain.ActiveMdiChild
                opdobj.txtfamilyid.Text = grdfamily.CurrentRow.Cells("ID").Value
                opdobj.cmbfamilyname.Text = grdfamily.CurrentRow.Cells("Name").Value


            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without copying any values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
