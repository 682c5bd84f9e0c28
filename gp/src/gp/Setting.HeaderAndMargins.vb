' Saves and loads per-user settings for the application: the default doctor, SMS account details,
' users in the opdedit list, report header text and page margins, referral COP values and three
' option rows of the setting table. Every database call goes through the shared connection con.
' Two text files in the application's startup folder hold the default doctor and a server path.
' The header and margin loaders expect a user to be chosen in their user combo before a page size
' is picked. The referral COP editor works as a loop: bindgrid fills dgvcop, a grid click copies
' the row into the editor, and save or delete writes the change and calls bindgrid again.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing

Namespace gp
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The handler does not test RadioButton1.Checked, so it runs when the button is checked and
    ''' also when it is unchecked. It opens con if it is closed: ExecuteNonQuery calls elsewhere
    ''' need an open connection, while SqlDataAdapter.Fill opens and closes it by itself.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            ' Header-text mode disables the margin control and the link, but
            ' cmbpageheader_SelectedIndexChanged sets topmargin back to enabled after checking
            ' this button, so that handler decides the final state there.
            topmargin.Enabled = False
            LinkLabel1.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Like RadioButton1's handler, this runs on both checking and unchecking and sets the opposite
    ''' enabled states; it does not touch the connection.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            topmargin.Enabled = True
            LinkLabel1.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton7.Click
        Try
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter
            ' The lookup runs before the empty-field check below, so it queries even when
            ' validation then fails. A matching row for the user leads to an update, and no row
            ' leads to an insert.
            da = New SqlDataAdapter("select * from defaultdata where username  = @username", con)
            da.SelectCommand.Parameters.AddWithValue("@username", cmbdruser.Text)
            ds.Clear()
            da.Fill(ds)
            ' VB's Or evaluates both sides, and either empty text stops the handler before any
            ' write.
            If cmbdruser.Text = "" Or cmbdoctor.Text = "" Then
                MsgBox("Please select username or doctor")
                Exit Sub
            Else
                If ds.Tables(0).Rows.Count > 0 Then
                    Dim str As String
                    str = "update defaultdata set defaultdr =@defaultdr where username = @username"
                    Dim cmd As New SqlCommand(str, con)
                    cmd.Parameters.AddWithValue("@defaultdr", cmbdoctor.Text)
                    cmd.Parameters.AddWithValue("@username", cmbdruser.Text)
                    ' ExecuteNonQuery needs con already open, and this handler does not open it. A
                    ' closed connection throws, the Catch below shows the message, and the handler
                    ' exits before the file is written.
                    cmd.ExecuteNonQuery()
                Else
                    Dim str As String
                    str = "insert into [defaultdata]([defaultdr],[username]) values (@defaultdr,@username)"
                    Dim cmd As New SqlCommand(str, con)
                    ' The insert takes the doctor from SelectedItem rather than Text. Typed text
                    ' with no item selected leaves SelectedItem as Nothing, and the resulting
                    ' exception is shown by the Catch.
                    cmd.Parameters.AddWithValue("@defaultdr", cmbdoctor.SelectedItem.ToString)
                    cmd.Parameters.AddWithValue("@username", cmbdruser.Text)
                    cmd.ExecuteNonQuery()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' This block runs only after the database step above succeeded, so the local file and the
        ' success message follow a stored default doctor.
        Try

            If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\ddnm.dg") = True Then
                ' WriteAllText creates the file or replaces its contents, so both branches act the
                ' same: ddnm.dg ends up holding only the doctor text, without a newline.
                System.IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\ddnm.dg", cmbdoctor.Text)

            Else
                System.IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\ddnm.dg", cmbdoctor.Text)
            End If
            MsgBox("Saved Successfully", MsgBoxStyle.Information, "Setting")
        Catch ex As Exception
            ' A failure here only shows this message; the database change made above is already
            ' stored and is not undone.
            MsgBox("Error in save record", MsgBoxStyle.Information, "Setting")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ' All five fields are required, and TextBoxAppointment may be empty. The test uses
            ' untrimmed text, so a field of only spaces passes and is stored as an empty string
            ' after Trim.
            If txtsmsusername.Text = "" Or txtsmspassword.Text = "" Or TextBoxSenderID.Text = "" Or TextBoxCompany.Text = "" Or TextBoxPEID.Text = "" Then
                MessageBox.Show("Please activate your SMS Account or Provide All SMS UserDetails")

            Else
                If txtsmsusername.Text <> "" And txtsmspassword.Text <> "" Then
                    Dim cmd As New SqlCommand
                    Dim sstr As String
                    ' Only the row with id=1 is updated. If that row does not exist, zero rows
                    ' change, no insert happens, and the success message still appears.
                    sstr = "update smslogin set username=@username, password=@password, senderid=@senderid, peid=@peid, company=@company, appointment=@appointment  where id=1"
                    cmd.CommandType = CommandType.Text
                    cmd.Connection = con
                    cmd.CommandText = sstr
                    ' Each parameter is typed explicitly as NVarChar instead of having its type
                    ' inferred from the value.
                    cmd.Parameters.Add("@username", SqlDbType.NVarChar).Value = txtsmsusername.Text.Trim
                    cmd.Parameters.Add("@password", SqlDbType.NVarChar).Value = txtsmspassword.Text.Trim
                    cmd.Parameters.Add("@senderid", SqlDbType.NVarChar).Value = TextBoxSenderID.Text.Trim
                    cmd.Parameters.Add("@peid", SqlDbType.NVarChar).Value = TextBoxPEID.Text.Trim
                    cmd.Parameters.Add("@company", SqlDbType.NVarChar).Value = TextBoxCompany.Text.Trim
                    cmd.Parameters.Add("@appointment", SqlDbType.NVarChar).Value = TextBoxAppointment.Text.Trim
                    ' This relies on con being open. Any exception text, including a
                    ' closed-connection error, is shown by the Catch below.
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Data saved successfully")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnopdedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnopdedit.Click
        Try
            Dim sstr As String
            ' Nothing checks for an existing row, so each click adds another row for the same
            ' user, even an empty name. Errors are swallowed, so a failure shows no message.
            sstr = "insert into [opdedit]([username]) values (@username)"
            Dim cmd As New SqlCommand(sstr, con)
            cmd.Parameters.AddWithValue("@username", cmbuseropdedit.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data saved successfully")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim sstr As String
            ' Every row for the user is removed, duplicates included. The same message appears
            ' even when no row matched.
            sstr = "delete from opdedit where username=@username"
            Dim cmd As New SqlCommand(sstr, con)
            cmd.Parameters.AddWithValue("@username", cmbuseropdedit.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data saved successfully")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbpageheader_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpageheader.SelectedIndexChanged
        Try
            ' With no user chosen, this warns and loads nothing, while the page combo keeps the
            ' new selection.
            If ComboBoxUserHeader.Text <> "" Then
                If cmbpageheader.Text = "A4" Then
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet
                    ' The query reads the state for this page and user. If no row exists, Rows(0)
                    ' throws IndexOutOfRangeException, the empty Catch swallows it, and the
                    ' controls stay as they were.
                    da = New SqlDataAdapter("Select state from reportheader where page='A4' and username=@username", con)
                    da.SelectCommand.Parameters.AddWithValue("@username", ComboBoxUserHeader.Text.Trim)
                    ds.Clear()
                    da.Fill(ds)
                    ' A state text other than these two values leaves every control unchanged.
                    If ds.Tables(0).Rows(0).Item("state").ToString = "disable" Then
                        ' Setting Checked raises the radio buttons' CheckedChanged handlers when
                        ' the value changes; the explicit Enabled assignments after it fix the
                        ' final state.
                        RadioButton2.Checked = True
                        TextBox1.Enabled = False
                        TextBox2.Enabled = False
                        TextBox3.Enabled = False
                        topmargin.Enabled = True
                        LinkLabel1.Enabled = True
                    ElseIf ds.Tables(0).Rows(0).Item("state").ToString = "enable" Then
                        RadioButton1.Checked = True
                        TextBox1.Enabled = True
                        TextBox2.Enabled = True
                        TextBox3.Enabled = True
                        ' Here topmargin ends up enabled even though RadioButton1's handler sets
                        ' it to disabled, because this line runs after that handler.
                        topmargin.Enabled = True
                        LinkLabel1.Enabled = True
                        ' Doubling apostrophes keeps the name inside the SQL string literal; for
                        ' example, a'b becomes 'a''b'. Each of the three getdata calls runs its
                        ' own query for one header column.
                        TextBox1.Text = getdata("Select header1 from reportheader where page='A4' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header1", 0, 0)
                        TextBox2.Text = getdata("Select header2 from reportheader where page='A4' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header2", 0, 0)
                        TextBox3.Text = getdata("Select header3 from reportheader where page='A4' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header3", 0, 0)
                    End If
                ElseIf cmbpageheader.Text = "A5" Then
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlDataAdapter("Select state from reportheader where page='A5' and username=@username", con)
                    da.SelectCommand.Parameters.AddWithValue("@username", ComboBoxUserHeader.Text.Trim)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows(0).Item("state").ToString = "disable" Then
                        RadioButton2.Checked = True
                        TextBox1.Enabled = False
                        TextBox2.Enabled = False
                        TextBox3.Enabled = False
                        topmargin.Enabled = True
                        LinkLabel1.Enabled = True
                    ElseIf ds.Tables(0).Rows(0).Item("state").ToString = "enable" Then
                        RadioButton1.Checked = True
                        TextBox1.Enabled = True
                        TextBox2.Enabled = True
                        TextBox3.Enabled = True
                        topmargin.Enabled = True
                        LinkLabel1.Enabled = True
                        TextBox1.Text = getdata("Select header1 from reportheader where page='A5' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header1", 0, 0)
                        TextBox2.Text = getdata("Select header2 from reportheader where page='A5' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header2", 0, 0)
                        TextBox3.Text = getdata("Select header3 from reportheader where page='A5' and username='" & ComboBoxUserHeader.Text.Trim.Replace("'", "''") & "'", "header3", 0, 0)
                    End If

                End If
            Else
                MessageBox.Show("Please select username")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbpage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpage.SelectedIndexChanged
        Try
            ' The margin loader uses ComboBoxUserMargin rather than the header user combo but
            ' reads the same reportheader row for the page and user.
            If ComboBoxUserMargin.Text <> "" Then
                If cmbpage.Text = "A4" Then
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlDataAdapter("Select state from reportheader where page='A4' and username=@username", con)
                    da.SelectCommand.Parameters.AddWithValue("@username", ComboBoxUserMargin.Text.Trim)
                    ds.Clear()
                    da.Fill(ds)
                    ' The state maps the opposite way here: "disable" enables topmargin and
                    ' "enable" disables it, matching how the two radio buttons pair header text
                    ' and the margin control.
                    If ds.Tables(0).Rows(0).Item("state").ToString = "disable" Then
                        topmargin.Enabled = True


                        ' CDec converts the getdata result; for example, a topm of "12.5" becomes
                        ' 12.5D. Non-numeric text or a value the control rejects throws, the empty
                        ' Catch swallows it, and margins already assigned keep their new values
                        ' while later ones keep the old.
                        topmargin.Value = CDec(getdata("Select topm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "topm", 0, 0))


                        bottommargin.Value = CDec(getdata("Select bottomm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "bottomm", 0, 0))

                        leftmargin.Value = CDec(getdata("Select leftm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "leftm", 0, 0))

                    ElseIf ds.Tables(0).Rows(0).Item("state").ToString = "enable" Then
                        topmargin.Enabled = False


                        ' The enable branch loads the same three columns, and only
                        ' topmargin.Enabled differs.
                        topmargin.Value = CDec(getdata("Select topm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "topm", 0, 0))


                        bottommargin.Value = CDec(getdata("Select bottomm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "bottomm", 0, 0))

                        leftmargin.Value = CDec(getdata("Select leftm from reportheader where page='A4' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "leftm", 0, 0))
                    End If
                ElseIf cmbpage.Text = "A5" Then
                    ' The A5 lookup mirrors the A4 one with the page literal changed.
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlDataAdapter("Select state from reportheader where page='A5' and username=@username", con)
                    da.SelectCommand.Parameters.AddWithValue("@username", ComboBoxUserMargin.Text.Trim)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows(0).Item("state").ToString = "disable" Then
                        topmargin.Enabled = True


                        topmargin.Value = CDec(getdata("Select topm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "topm", 0, 0))


                        bottommargin.Value = CDec(getdata("Select bottomm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "bottomm", 0, 0))

                        leftmargin.Value = CDec(getdata("Select leftm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "leftm", 0, 0))

                    ElseIf ds.Tables(0).Rows(0).Item("state").ToString = "enable" Then
                        topmargin.Enabled = False


                        topmargin.Value = CDec(getdata("Select topm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "topm", 0, 0))


                        bottommargin.Value = CDec(getdata("Select bottomm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "bottomm", 0, 0))

                        leftmargin.Value = CDec(getdata("Select leftm from reportheader where page='A5' and username='" & ComboBoxUserMargin.Text.Trim.Replace("'", "''") & "'", "leftm", 0, 0))
                    End If

                End If
            Else
                MessageBox.Show("Please select username")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' ShowDialog blocks until mailconfig closes, and its result is ignored.
            mailconfig.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub bthpathsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthpathsave.Click
        ' There is no Try here, so an IO error from WriteAllText leaves this handler uncaught.
        ' Both branches write the same text because WriteAllText creates or replaces the file.
        If IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\gapath.bin") = True Then
            IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\gapath.bin", txtserverpath.Text)
            MsgBox("Path save succesfully")
        Else
            IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\gapath.bin", txtserverpath.Text)
            MsgBox("Path save succesfully")
        End If

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Try
            If cmbreferrnalcop.Text = "" Or TextBoxValueCOP.Text = "" Then
                MsgBox("Please select referral or value")
            Else
                ' type1 is a class field. If neither radio button is checked, it keeps whatever
                ' value it last held.
                If RadioButtonPercentage.Checked = True Then
                    type1 = "Percentage"
                End If
                If RadioButtonAmount.Checked = True Then
                    type1 = "Amount"
                End If
                Dim ds1 As New DataSet
                Dim ds As New DataSet
                Dim da1 As New SqlDataAdapter
                Dim da As New SqlDataAdapter

                Try
                    ' The referral lookup decides between update and insert, and Fill manages the
                    ' connection for this query by itself.
                    da1 = New SqlDataAdapter("SELECT referral FROM referralcop where referral=@referral", con)
                    da1.SelectCommand.Parameters.AddWithValue("@referral", cmbreferrnalcop.Text)
                    ds1.Clear()
                    da1.Fill(ds1)
                    If ds1.Tables(0).Rows.Count > 0 Then
                        ' Unlike several handlers above, this opens con before ExecuteNonQuery.
                        If con.State = ConnectionState.Closed Then
                            con.Open()
                        End If

                        Dim str As String
                        str = "update referralcop set type_cop =@type_cop, value_cop=@value_cop where referral = @referral"
                        Dim cmd As New SqlCommand(str, con)
                        cmd.Parameters.AddWithValue("@type_cop", type1)
                        ' The value goes in as the textbox string through AddWithValue, so any
                        ' conversion to the column type happens on the server, and a failure
                        ' reaches the inner Catch.
                        cmd.Parameters.AddWithValue("@value_cop", TextBoxValueCOP.Text)
                        cmd.Parameters.AddWithValue("@referral", cmbreferrnalcop.Text)
                        cmd.ExecuteNonQuery()
                        ' bindgrid reloads the grid before the message, so the saved values are
                        ' already visible.
                        bindgrid()
                        MessageBox.Show("Data updated successfully")

                    Else
                        If con.State = ConnectionState.Closed Then
                            con.Open()
                        End If

                        Dim str As String
                        str = "INSERT INTO [referralcop]([referral],[type_cop],[value_cop])Values(@referral,@type_cop,@value_cop)"
                        Dim cmd As New SqlCommand(str, con)
                        cmd.Parameters.AddWithValue("@referral", cmbreferrnalcop.Text)
                        cmd.Parameters.AddWithValue("@type_cop", type1)
                        cmd.Parameters.AddWithValue("@value_cop", TextBoxValueCOP.Text)
                        cmd.ExecuteNonQuery()
                        bindgrid()
                        MessageBox.Show("Data saved successfully")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ' The outer Catch only sees errors raised before the inner Try, since the inner Catch
            ' handles all the database work.
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub bindgrid()
        Try
            Dim ds As New DataSet
            Dim ds1 As New DataSet
            Dim da1 As New SqlDataAdapter
            Dim da As New SqlDataAdapter
            ' Every referralcop row is loaded, with no filter, so the grid always shows the whole
            ' table.
            da1 = New SqlDataAdapter("SELECT referral,type_cop,value_cop FROM referralcop", con)
            ds.Clear()
            da1.Fill(ds)

            ' Clearing DataSource first drops the previous binding before the fresh table is
            ' attached.
            dgvcop.DataSource = Nothing

            dgvcop.DataSource = ds.Tables(0)

            da1.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvcop_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvcop.CellMouseClick
        Try
            ' This assumes a selected row. When the click selects none, SelectedRows(0) throws and
            ' the empty Catch leaves the editor unchanged; a DBNull cell fails its implicit
            ' conversion the same way.
            cmbreferrnalcop.Text = dgvcop.SelectedRows(0).Cells("referral").Value
            ' Any type_cop other than "Percentage", including an empty one, selects Amount.
            If dgvcop.SelectedRows(0).Cells("type_cop").Value = "Percentage" Then
                RadioButtonPercentage.Checked = True
            Else
                RadioButtonAmount.Checked = True
            End If

            TextBoxValueCOP.Text = dgvcop.SelectedRows(0).Cells("value_cop").Value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        Try
            cmbreferrnalcop.Text = ""
            ' Resetting to Percentage gives ButtonSave a defined type1 for a new entry.
            RadioButtonPercentage.Checked = True
            RadioButtonAmount.Checked = False

            TextBoxValueCOP.Text = ""
            ' After ClearSelection, ButtonDelete has no selected row and its SelectedRows(0)
            ' throws, and that Catch shows the message.
            dgvcop.ClearSelection()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Try
            If MsgBox("Do you want to delete information?", MsgBoxStyle.YesNo, "Referral COP") = MsgBoxResult.Yes Then
                Dim sstr As String
                sstr = "delete from referralcop where referral=@referral"
                Dim cmd As New SqlCommand(sstr, con)
                ' The delete targets the grid's selected row, not the text in cmbreferrnalcop.
                ' Convert.ToString turns a DBNull cell into an empty string.
                cmd.Parameters.AddWithValue("@referral", Convert.ToString(dgvcop.SelectedRows(0).Cells("referral").Value))
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data deleted successfully")
                bindgrid()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both GlassButton8 and ButtonMedicineType. It stores cmnmedtype's text in
    ''' the language column of setting row 7, with no empty check, and failures are swallowed.
    ''' </summary>
    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton8.Click, ButtonMedicineType.Click
        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim str As String
            str = "update setting set language =@language where id=7"
            Dim cmd As New SqlCommand(str, con)
            cmd.Parameters.AddWithValue("@language", cmnmedtype.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data updated successfully")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' This follows the same pattern for setting row 5 but requires a choice first, and it
            ' relies on con being open.
            If ComboBoxSMS.Text <> "" Then
                Dim str As String
                str = "update setting set language=@language where id=5"
                Dim cmd As New SqlCommand(str, con)
                cmd.Parameters.AddWithValue("@language", ComboBoxSMS.Text)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data saved successfully")
            Else
                MsgBox("Please select option")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceipt.Click
        Try
            ' Setting row 6 gets ComboBoxReceipt's text; an empty choice is refused, and database
            ' errors show nothing.
            If ComboBoxReceipt.Text <> "" Then
                Dim str As String
                str = "update setting set language=@language where id=6"
                Dim cmd As New SqlCommand(str, con)
                cmd.Parameters.AddWithValue("@language", ComboBoxReceipt.Text)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data saved successfully")
            Else
                MsgBox("Please select option")
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
