' Maintains doctor holiday records in the holidaymaster table. Loading the form and the Add button
' propose an id one above the table's current maximum. Save turns the chosen doctor's name into
' its doctmast id, then uses the shown id to choose between updating an existing row and inserting
' a new one. executecommand runs both statements on the helper's shared connection and leaves it
' open or closed as it was found.
Namespace gp
Public Class FormHolidayMaster
    Dim objclscommonfun
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            loadid()
            txtdesc.Text = ""
            dtfrom.Text = Date.Today

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub loadid()
        Try
            ' On any error the id box is cleared, so Save refuses to run without an id until Add
            ' succeeds.
            txtholidayid.Text = Getid("Select max(id) from holidaymaster")
        Catch ex As Exception
            txtholidayid.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns one more than the query's scalar result, so a maximum of 7 gives 8, and returns 1
    ''' when the result is an empty string. A non-numeric result makes CInt throw, and the error
    ''' passes to the caller.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim str As String = String.Empty
        Try
            str = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            If str = "" Then
                Return 1
            End If
            Return CInt(str) + 1
        Catch ex As Exception
            Throw
        End Try
    End Function
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click

        Try
            ' The picker's text is converted implicitly to a Date; text that cannot be converted
            ' throws and is reported by the Catch below.
            Dim newdate As Date = dtfrom.Text
            ' Single quotes are doubled so a name containing an apostrophe still forms valid SQL.
            ' This lookup runs before the checks below, even when no doctor is chosen.
            Dim id As Integer = objsqlhelper.getsingle("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'")

            If txtholidayid.Text <> "" Then
                If cmbdoctor.Text <> "" Then
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    ' Whether a row with the shown id exists decides between update and insert. A
                    ' freshly proposed id normally has no row, so the first Save inserts and later
                    ' Saves update.
                    da = New SqlClient.SqlDataAdapter("select id from holidaymaster where id=@id", objsqlhelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@id", txtholidayid.Text)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows.Count > 0 Then
                        Dim cmd As New SqlClient.SqlCommand("update holidaymaster set description=@description,leavedate=@leavedate,doctor=@doctor,doctorid=@doctorid where id=@id", objsqlhelper.con)
                        cmd.Parameters.AddWithValue("@description", txtdesc.Text)
                        cmd.Parameters.AddWithValue("@leavedate", newdate)
                        cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                        cmd.Parameters.AddWithValue("@doctorid", id)
                        cmd.Parameters.AddWithValue("@id", txtholidayid.Text)
                        executecommand(cmd)
                        MsgBox("Data Updated Successfully")
                    Else
                        ' The insert sends no id, so the stored id comes from the table and is
                        ' shown in place of the proposed one, so a second Save updates this row.
                        Dim cmd As New SqlClient.SqlCommand("Insert into [holidaymaster]([description],[leavedate],[doctor],[doctorid]) values (@description,@leavedate,@doctor,@doctorid); select scope_identity()", objsqlhelper.con)
                        cmd.Parameters.AddWithValue("@description", txtdesc.Text)
                        cmd.Parameters.AddWithValue("@leavedate", newdate)
                        cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                        cmd.Parameters.AddWithValue("@doctorid", id)
                        ' scope_identity comes back as a decimal, and ToString gives its digits,
                        ' such as 12, which the existence check above then finds.
                        txtholidayid.Text = executecommand(cmd).ToString()
                        MsgBox("Data Save Successfully")
                    End If
                Else
                    MessageBox.Show("Please select doctor")
                End If

            Else
                MessageBox.Show("Please click on Add button first")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row. The connection is opened only if it was closed,
    ''' and only the call that opened it closes it, so a caller holding it open keeps it open.
    ''' Finally closes it even when the statement throws.
    ''' </summary>
    Private Function executecommand(ByVal cmd As SqlClient.SqlCommand) As Object
        Dim opened As Boolean = False
        If cmd.Connection.State = ConnectionState.Closed Then
            cmd.Connection.Open()
            opened = True
        End If
        Try
            Return cmd.ExecuteScalar()
        Finally
            If opened Then
                cmd.Connection.Close()
            End If
        End Try
    End Function

    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        Try
            ' Shows editholiday modally; any error is swallowed.
            editholiday.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub FormHolidayMaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormHolidayMaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormHolidayMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Errors here are silently ignored, apart from those loadid reports itself.
            loadid()
            filldoctor()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub filldoctor()
        Try

            ' Fills the combo with doctmast names, the same names that Save later turns back into
            ' an id.
            objsqlhelper.cmbfill(cmbdoctor, "Select name from doctmast")

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
