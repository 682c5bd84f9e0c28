' Keeps appointment records in the mrmaster table, for the doctor or doctors tied to the logged-in
' user. On load the form proposes the next id, fills the doctor lists from the user's defaultdata
' row and lists the records in a date range in DataGridView1. Save updates the row when the id in
' txtmrid already exists and otherwise inserts a new one, so Edit (which copies the selected row
' into the fields) leads to an update and New leads to an insert. DataGridView2 lists the earlier
' appointments that share one mrid. All queries share the single connection held by objsqlhelper.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class FormMRMaster
    ''' <summary>
    ''' One helper per form instance; its con is opened in Load and reused by every query here.
    ''' loaddata, loadprevisous, btnsave and Button1 reopen it when it is closed, but btndelete runs
    ''' ExecuteNonQuery directly, so it depends on con already being open.
    ''' </summary>
    Private objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Disposes the form and its controls once it has closed.
    ''' </summary>
    Private Sub FormMRMaster_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' F1 to F4 run New, Save, Edit and Delete, and Escape closes the form. The key args are passed
    ''' as both sender and event args because the handlers do not read them. Any error from a
    ''' handler is dropped here.
    ''' </summary>
    Private Sub FormMRMaster_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F1 Then
                btnnew_Click(e, e)
            ElseIf e.KeyCode = Keys.F2 Then
                btnsave_Click(e, e)
            ElseIf e.KeyCode = Keys.F3 Then
                btnedit_Click(e, e)
            ElseIf e.KeyCode = Keys.F4 Then
                btndelete_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the connection is opened before the id lookup and the grid load. filldoctor
    ''' runs before loaddata because loaddata filters on cmbdoctor2.Text.
    ''' </summary>
    Private Sub FormMRMaster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            txtmrid.Text = Getid("select max(id) from mrmaster")
            DateTimePicker1.Text = Date.Today
            DateTimePicker2.Text = Date.Today
            dtappoint.Text = Date.Today
            filldoctor()
            loaddata()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns one more than the scalar the query yields, e.g. a max id of 41 gives 42. An empty
    ''' result gives 1, so an empty table starts at 1. A non-numeric value makes CInt throw; the
    ''' error is appended to the file named by the "errorfile" app setting and then rethrown to the
    ''' caller. This call goes through SqlHelper.strCon, not the shared con.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim str As String = String.Empty
        Try
            str = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, sql)
            If str = "" Then Return 1
            Return CInt(str) + 1
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of FormMRMaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Reads the logged-in user's defaultdata row, keyed by the label text on MDIMain. With "All"
    ''' as the default doctor, both combo lists get every doctmast name in alphabetical order. With
    ''' any other value, the lists are emptied and only the text is set to that doctor, so the user
    ''' sees just that one name. A user with no defaultdata row makes Rows(0) throw, which shows the
    ''' settings message.
    ''' </summary>
    Public Function filldoctor()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            da = New SqlClient.SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            da.Fill(ds)
            If ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                da = New SqlClient.SqlDataAdapter("Select name from doctmast order by name asc", objsqlhelper.con)
                ds = New DataSet
                da.Fill(ds)
                cmbdoctor.Items.Clear()
                cmbdoctor2.Items.Clear()

                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds.Tables(0).Rows(i).Item("name"))
                    cmbdoctor2.Items.Add(ds.Tables(0).Rows(i).Item("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                cmbdoctor2.Items.Clear()

                cmbdoctor.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString

                cmbdoctor2.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString

            End If
        Catch ex As Exception
            MessageBox.Show("Please check for default doctor setting")
        End Try
    End Function

    ''' <summary>
    ''' Puts the next id in txtmrid. No mrmaster row has that id yet, so the next save takes the
    ''' insert branch. The insert does not write this value; the id only steers that existence
    ''' check. FormSelectMR then opens modally after the fields are reset.
    ''' </summary>
    Private Sub btnnew_Click(sender As System.Object, e As System.EventArgs) Handles btnnew.Click
        Try
            txtmrid.Text = Getid("select max(id) from mrmaster")

            TextBoxName.Text = ""
            TextBoxDesignation.Text = ""
            cmbcompany.Text = ""
            DateTimePicker1.Text = Date.Today
            DateTimePicker2.Text = Date.Today
            dtappoint.Text = Date.Today

            FormSelectMR.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets through only digits and control characters such as Backspace; any other key is blocked
    ''' and a warning is shown.
    ''' </summary>
    Private Sub TextBoxMB1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxMB1.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Warns when a non-empty number is not exactly 10 characters long. It does not keep focus in
    ''' the box or stop a later save.
    ''' </summary>
    Private Sub TextBoxMB1_Leave(sender As Object, e As System.EventArgs) Handles TextBoxMB1.Leave
        Try
            If TextBoxMB1.Text <> "" Then
                If (Len(TextBoxMB1.Text) <> 10) Then
                    MessageBox.Show("Please enter 10 digit mobile no")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Insert-or-update decision: if txtmrid matches an existing ID, every field except mrid is
    ''' overwritten. Otherwise a new row is inserted with TextBoxMB1 as its mrid. Dates are sent as
    ''' the picker's text, not as DateTime values.
    ''' </summary>
    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click
        Try
            If TextBoxName.Text <> "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                Dim str As String
                Dim ds As New DataSet
                Dim da As New SqlClient.SqlDataAdapter
                da = New SqlClient.SqlDataAdapter("select ID from mrmaster where ID=@id", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@id", txtmrid.Text)
                ds.Clear()
                da.Fill(ds)
                ' A matching row means the record came from Edit (or was saved earlier with this
                ' id), so the row is updated in place.
                If ds.Tables(0).Rows.Count > 0 Then
                    Dim cmd As New SqlClient.SqlCommand
                    str = "update mrmaster set name=@name,designation=@designation,company=@company,appointmentdate=@appointmentdate,appointmenttime=@appointmenttime,remarks=@remarks,doctor=@doctor where id=@id"
                    cmd = New SqlClient.SqlCommand(str, objsqlhelper.con)
                    cmd.Parameters.AddWithValue("@name", TextBoxName.Text)
                    cmd.Parameters.AddWithValue("@designation", TextBoxDesignation.Text)
                    cmd.Parameters.AddWithValue("@company", cmbcompany.Text)
                    cmd.Parameters.AddWithValue("@appointmentdate", dtappoint.Text)
                    cmd.Parameters.AddWithValue("@appointmenttime", TextBoxAppointtime.Text)
                    cmd.Parameters.AddWithValue("@remarks", TextBoxRemark.Text)
                    cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                    cmd.Parameters.AddWithValue("@id", txtmrid.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Updated successfully", MsgBoxStyle.Information, "MR Appointment")
                    loaddata()
                    loadprevisous()
                Else
                    Dim da2 As New SqlClient.SqlDataAdapter
                    Dim ds2 As New DataSet

                    ' Before inserting, looks for another row with the same name and appointment
                    ' date. A match needs an explicit Yes, and answering No saves nothing.
                    da2 = New SqlClient.SqlDataAdapter("select name from mrmaster where name=@name and appointmentdate =@appointmentdate", objsqlhelper.con)
                    da2.SelectCommand.Parameters.AddWithValue("@name", TextBoxName.Text)
                    da2.SelectCommand.Parameters.AddWithValue("@appointmentdate", dtappoint.Text)
                    ds2.Clear()
                    da2.Fill(ds2)
                    If ds2.Tables(0).Rows.Count > 0 Then

                        If MsgBox("MR Name of " & TextBoxName.Text & " already exist in record. If you still want to save then press yes else no", MsgBoxStyle.YesNo, "Save MR") = MsgBoxResult.Yes Then

                            Dim cmd1 As New SqlClient.SqlCommand
                            str = "insert into mrmaster(mrid,name,designation,company,appointmentdate,appointmenttime,remarks,doctor) values (@mrid,@name,@designation,@company,@appointmentdate,@appointmenttime,@remarks,@doctor)"
                            cmd1 = New SqlClient.SqlCommand(str, objsqlhelper.con)
                            cmd1.Parameters.AddWithValue("@mrid", TextBoxMB1.Text)
                            cmd1.Parameters.AddWithValue("@name", TextBoxName.Text)
                            cmd1.Parameters.AddWithValue("@designation", TextBoxDesignation.Text)
                            cmd1.Parameters.AddWithValue("@company", cmbcompany.Text)
                            cmd1.Parameters.AddWithValue("@appointmentdate", dtappoint.Text)
                            cmd1.Parameters.AddWithValue("@appointmenttime", TextBoxAppointtime.Text)
                            cmd1.Parameters.AddWithValue("@remarks", TextBoxRemark.Text)
                            cmd1.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                            cmd1.ExecuteNonQuery()
                            MsgBox("Saved successfully", MsgBoxStyle.Information, "MR Appointment")
                            ' Both grids are refreshed after the write: the date-range list and
                            ' the history for the mrid now in TextBoxMB1.
                            loaddata()
                            loadprevisous()
                        End If

                    Else
                        ' Same insert as the confirmed branch, used when no row shares this name
                        ' and date.
                        Dim cmd1 As New SqlClient.SqlCommand
                        str = "insert into mrmaster(mrid,name,designation,company,appointmentdate,appointmenttime,remarks,doctor) values (@mrid,@name,@designation,@company,@appointmentdate,@appointmenttime,@remarks,@doctor)"
                        cmd1 = New SqlClient.SqlCommand(str, objsqlhelper.con)
                        cmd1.Parameters.AddWithValue("@mrid", TextBoxMB1.Text)
                        cmd1.Parameters.AddWithValue("@name", TextBoxName.Text)
                        cmd1.Parameters.AddWithValue("@designation", TextBoxDesignation.Text)
                        cmd1.Parameters.AddWithValue("@company", cmbcompany.Text)
                        cmd1.Parameters.AddWithValue("@appointmentdate", dtappoint.Text)
                        cmd1.Parameters.AddWithValue("@appointmenttime", TextBoxAppointtime.Text)
                        cmd1.Parameters.AddWithValue("@remarks", TextBoxRemark.Text)
                        cmd1.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                        cmd1.ExecuteNonQuery()
                        MsgBox("Saved successfully", MsgBoxStyle.Information, "MR Appointment")
                        ds2.Dispose()
                        da2.Dispose()
                        loaddata()
                        loadprevisous()
                    End If
                End If
            Else
                MessageBox.Show("Name can not be blank")
            End If

        Catch ex As Exception


            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills DataGridView1 with the rows whose appointmentdate falls between the two pickers,
    ''' inclusive, newest id first. Both the stored text and the picker text are parsed with SQL
    ''' Server style 105 (dd-mm-yyyy), so a row whose date text does not parse in that style makes
    ''' the query fail. That error is swallowed, and the grid keeps its old data.
    ''' </summary>
    Sub loaddata()
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            ' A non-empty cmbdoctor2 narrows the list to that doctor; an empty one shows every
            ' doctor's rows.
            If cmbdoctor2.Text <> "" Then
                da = New SqlClient.SqlDataAdapter("select * from mrmaster where CONVERT(datetime, appointmentdate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and doctor=@doctor order by id desc", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@datefrom", DateTimePicker1.Text)
                da.SelectCommand.Parameters.AddWithValue("@dateto", DateTimePicker2.Text)
                da.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing DataSource first makes the grid rebuild its columns from the new table.
                DataGridView1.DataSource = Nothing
                DataGridView1.DataSource = ds.Tables(0)
                ds.Dispose()
                da.Dispose()
            Else
                Dim ds2 As New DataSet
                Dim da2 As New SqlClient.SqlDataAdapter
                da2 = New SqlClient.SqlDataAdapter("select * from mrmaster where CONVERT(datetime, appointmentdate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) order by id desc", objsqlhelper.con)
                da2.SelectCommand.Parameters.AddWithValue("@datefrom", DateTimePicker1.Text)
                da2.SelectCommand.Parameters.AddWithValue("@dateto", DateTimePicker2.Text)
                ds2.Clear()
                da2.Fill(ds2)
                DataGridView1.DataSource = Nothing
                DataGridView1.DataSource = ds2.Tables(0)
                ds2.Dispose()
                da2.Dispose()
            End If

            Dim k As Integer


            ' The loop body only hides column 1, so the column is hidden only when the grid has at
            ' least one row; with no rows it stays visible.
            For k = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Columns(1).Visible = False

            Next
            ' The count is taken from the grid's rows after binding.
            LabelTotal.Text = "Total : " & CStr(DataGridView1.Rows.Count)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the past appointments for the mrid typed in TextBoxMB1, newest first. Column 0, the
    ''' mrid itself, is hidden once there is at least one row. Errors are swallowed silently.
    ''' </summary>
    Sub loadprevisous()
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter("select mrid,appointmentdate,appointmenttime from mrmaster where mrid=@mrid order by id desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@mrid", TextBoxMB1.Text)
            ds.Clear()
            da.Fill(ds)
            DataGridView2.DataSource = Nothing
            DataGridView2.DataSource = ds.Tables(0)

            Dim l As Integer


            For l = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Columns(0).Visible = False

            Next
            ds.Dispose()
            da.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected grid row's cells into the edit fields. Putting an existing id into
    ''' txtmrid is what turns the next save into an update. With no current row, CurrentRow is
    ''' Nothing and the exception is swallowed without a message.
    ''' </summary>
    Private Sub btnedit_Click(sender As System.Object, e As System.EventArgs) Handles btnedit.Click
        Try
            If DataGridView1("id", DataGridView1.CurrentRow.Index).Value.ToString <> "" Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select * from mrmaster where id=@id", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@id", DataGridView1("id", DataGridView1.CurrentRow.Index).Value.ToString)
                ds.Clear()
                da.Fill(ds)
                txtmrid.Text = DataGridView1("id", DataGridView1.CurrentRow.Index).Value.ToString
                TextBoxMB1.Text = DataGridView1("mrid", DataGridView1.CurrentRow.Index).Value.ToString
                TextBoxName.Text = DataGridView1("name", DataGridView1.CurrentRow.Index).Value.ToString
                TextBoxDesignation.Text = DataGridView1("designation", DataGridView1.CurrentRow.Index).Value.ToString
                cmbcompany.Text = DataGridView1("company", DataGridView1.CurrentRow.Index).Value.ToString
                dtappoint.Text = DataGridView1("appointmentdate", DataGridView1.CurrentRow.Index).Value.ToString
                TextBoxAppointtime.Text = DataGridView1("appointmenttime", DataGridView1.CurrentRow.Index).Value.ToString
                TextBoxRemark.Text = DataGridView1("remarks", DataGridView1.CurrentRow.Index).Value.ToString
                cmbdoctor.Text = DataGridView1("doctor", DataGridView1.CurrentRow.Index).Value.ToString
            Else
                MessageBox.Show("Please select record")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected grid row by id after a Yes/No prompt. The success message appears only
    ''' when exactly one row was affected, but the grid is reloaded either way. A missing selection
    ''' or a closed connection ends in the catch, which shows the error.
    ''' </summary>
    Private Sub btndelete_Click(sender As System.Object, e As System.EventArgs) Handles btndelete.Click
        Try
            Dim ans As Boolean
            ans = (MsgBox("Are you sure want to delte", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Delte") = MsgBoxResult.Yes)
            If ans = True Then
                Dim cmd As New SqlClient.SqlCommand
                cmd.CommandText = "delete from mrmaster where id=@id"
                cmd.Parameters.AddWithValue("@id", DataGridView1("id", DataGridView1.CurrentRow.Index).Value.ToString)
                cmd.Connection = objsqlhelper.con
                ' ans is reused here to hold whether exactly one row was deleted.
                ans = (cmd.ExecuteNonQuery = 1)
                If ans = True Then MsgBox("Deleted Succesfully")
                loaddata()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Widens the drop-down list to fit its widest item, measured in pixels with the combo's font.
    ''' For example, items 80 and 140 pixels wide against a current width of 120 give 140. The width
    ''' only grows and never shrinks.
    ''' </summary>
    Private Sub cmbcompany_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcompany.DropDown
        Try
            Dim senderComboBox As ComboBox = DirectCast(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font
            Dim newWidth As Integer
            ' Each item is cast to String, so a non-string item throws. The width is then left
            ' unchanged, because the error is swallowed.
            For Each s As String In DirectCast(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns typed letters into upper case as they are entered; other characters pass through
    ''' unchanged.
    ''' </summary>
    Private Sub cmbcompany_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbcompany.KeyPress
        Try
            If Char.IsLetter(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Refills cmbcompany with the distinct CompMast names in alphabetical order. It relies on the
    ''' data adapter to open the shared connection if it is closed.
    ''' </summary>
    Sub loadcompany()
        Try
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter("select distinct name from CompMast order by name asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbcompany.Items.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbcompany.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the company master form modally.
    ''' </summary>
    Private Sub ADDPBOX_Click(sender As System.Object, e As System.EventArgs) Handles ADDPBOX.Click
        Try
            frmcompanymaster.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the date-range and doctor filter with the current picker and combo values.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            loaddata()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same history query as loadprevisous, but it takes the mrid from the row selected in
    ''' DataGridView1 rather than from TextBoxMB1. A missing selection throws, and the error is
    ''' swallowed silently.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter("select mrid,appointmentdate,appointmenttime from mrmaster where mrid=@mrid order by id desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@mrid", DataGridView1("mrid", DataGridView1.CurrentRow.Index).Value.ToString)
            ds.Clear()
            da.Fill(ds)
            DataGridView2.DataSource = Nothing
            DataGridView2.DataSource = ds.Tables(0)

            Dim l As Integer


            For l = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Columns(0).Visible = False

            Next
            ds.Dispose()
            da.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
