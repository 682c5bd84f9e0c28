' Loads and saves the settings shown on the Setting form through the shared connection con, using
' the setting, reportheader, smslogin, currency and user tables. On load the form opens the
' connection if it is closed, removes two tab pages, fills the lists and fields from queries, and
' paints its background with a gradient whose second colour is read from setting id 2. Each save
' button writes one group: the numeric value into setting id 4, header lines per page and user, or
' margins per page and user. Header saving inserts the row when it is missing, but margin saving
' only updates, so a user's header row for a page must exist before their margins can be stored.
Imports System.Data.SqlClient
Namespace gp
Partial Public Class Setting
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Frees the form and its controls once it has closed, so a later show needs a new instance
    ''' rather than this one.
    ''' </summary>
    Private Sub Setting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Escape closes the form; when a child control has focus, the key reaches this handler only if
    ''' the form's KeyPreview is on.
    ''' </summary>
    Private Sub Setting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs two separate Try blocks: a failure in the first is ignored and the lists are still
    ''' filled by the second, while a failure in the second shows its message and stops the
    ''' remaining loads.
    ''' </summary>
    Private Sub Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If con.State = ConnectionState.Closed Then con.Open()
            ' The removed tab pages cannot be reached from this screen until the form is created
            ' again.
            ' Mono leaves the next page hidden when the selected page is removed, so Report Setting is
            ' selected first.
            TabControl1.SelectedTab = TabPage2
            TabControl1.TabPages.Remove(TabPage1)
            TabControl1.TabPages.Remove(TabPage8)

            ' The value is stored as text and converted back with CInt, so a stored "3" shows as
            ' 3; the margin boxes read the reportheader row with id 1, not the row of the page and
            ' user chosen for saving.
            NumericUpDown1.Value = CInt(getdata("Select language from setting where id=4", "language", 0, 0))
            topmargin.Value = getdata("Select topm from reportheader where id=1", "topm", 0, 0)
            bottommargin.Value = getdata("Select bottomm from reportheader where id=1", "bottomm", 0, 0)
            rightmargin.Value = getdata("Select rightm from reportheader where id=1", "rightm", 0, 0)
            leftmargin.Value = getdata("Select leftm from reportheader where id=1", "leftm", 0, 0)


        Catch ex As Exception

        End Try


        ' Each query below reuses one adapter variable and one DataSet, so each read depends on
        ' the Clear that comes before its Fill.
        Try
            Dim dtadpt As New SqlDataAdapter
            Dim ds As New DataSet

            '*** fetching doctors ***

            dtadpt = New SqlDataAdapter("Select name from doctmast order by name asc", con)
            ' Fill without a table name puts the rows into the first table of the DataSet, which
            ' the loop then reads by index.
            dtadpt.Fill(ds)
            cmbdoctor.Items.Clear()
            ' "All" goes in first, so the doctor list always starts with it at index 0, followed
            ' by the names in ascending order.
            cmbdoctor.Items.Add("All")
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbdoctor.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next

            '*** fetch referral ****

            dtadpt = New SqlDataAdapter("Select name from RefMast order by name asc", con)
            ' Clear removes the doctor rows but keeps the table, so this Fill reuses Tables(0);
            ' without the Clear the new rows would follow the old ones and Rows(0) would still be
            ' a doctor row.
            ds.Clear()
            dtadpt.Fill(ds)
            cmbreferrnalcop.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbreferrnalcop.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next


            ' fetch RECEIPT option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=6", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ' Rows(0) needs the setting row with id 6; if it is missing, or its value is NULL and
            ' cannot become text, the exception ends this block and the later fields keep their
            ' designer values.
            ComboBoxReceipt.Text = ds.Tables(0).Rows(0)("language")


            ' fetch medtype option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=7", con)
            ds.Clear()
            dtadpt.Fill(ds)
            cmnmedtype.Text = ds.Tables(0).Rows(0)("language")

            ' fetch smsrecipient option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=5", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ComboBoxSMS.Text = ds.Tables(0).Rows(0)("language")


            ' fetch smstext option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=8", con)
            ds.Clear()
            dtadpt.Fill(ds)
            TextBoxDefaultRxSMS.Text = ds.Tables(0).Rows(0)("language")


            ' fetch smsmedicine option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=9", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ComboBoxMedicineSMS.Text = ds.Tables(0).Rows(0)("language")


            ' fetch drug composition option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=10", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ComboBoxDrugComposition.Text = ds.Tables(0).Rows(0)("language")

            ' fetch auto remarks option 
            dtadpt = New SqlDataAdapter("Select language from setting where id=11", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ComboBoxAutoRemarks.Text = ds.Tables(0).Rows(0)("language")

            '' fetch users option in edit option for link OPD registration in Settings  >Data Management > options> optionpermission tools
            Dim dtadpt2 As New SqlDataAdapter
            Dim ds2 As New DataSet
            ' A separate adapter and DataSet hold the user names so the single query can feed four
            ' lists at once; distinct keeps each user name from showing more than once even if the
            ' permission table has several rows for it.
            dtadpt2 = New SqlDataAdapter("Select distinct username from UserPermissionMast", con)
            dtadpt2.Fill(ds2)
            cmbuseropdedit.Items.Clear()
            cmbdruser.Items.Clear()
            ComboBoxUserHeader.Items.Clear()
            ComboBoxUserMargin.Items.Clear()

            ' All four user lists get the same names in the same order, so one user appears at the
            ' same index in every list.
            For i = 0 To ds2.Tables(0).Rows.Count - 1
                cmbuseropdedit.Items.Add(ds2.Tables(0).Rows(i)("username"))
                cmbdruser.Items.Add(ds2.Tables(0).Rows(i)("username"))
                ComboBoxUserHeader.Items.Add(ds2.Tables(0).Rows(i)("username"))
                ComboBoxUserMargin.Items.Add(ds2.Tables(0).Rows(i)("username"))
            Next

            ' fetch sms login info 
            dtadpt = New SqlDataAdapter("Select * from smslogin where id=1", con)
            ' Every column of smslogin row 1 is read; a NULL in any of the six columns below stops
            ' the load before the currency is set.
            ds.Clear()
            dtadpt.Fill(ds)
            txtsmsusername.Text = ds.Tables(0).Rows(0)("username")
            txtsmspassword.Text = ds.Tables(0).Rows(0)("password")
            TextBoxSenderID.Text = ds.Tables(0).Rows(0)("senderid")
            TextBoxPEID.Text = ds.Tables(0).Rows(0)("peid")
            TextBoxCompany.Text = ds.Tables(0).Rows(0)("company")
            TextBoxAppointment.Text = ds.Tables(0).Rows(0)("appointment")
            '************** fetch currency option in data management option 

            dtadpt = New SqlDataAdapter("Select currency from currency", con)
            ds.Clear()
            dtadpt.Fill(ds)
            ' Only the first row of the currency table is used, whatever else it holds.
            ComboBoxCurrency.Text = ds.Tables(0).Rows(0)("currency")
            ' Disposal happens only when every load above succeeded, since these calls sit at the
            ' end of the Try.
            dtadpt2.Dispose()
            dtadpt.Dispose()
            ds2.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs on each repaint, so the colour query is executed every time the form is drawn; any
    ''' error is ignored and leaves the default background.
    ''' </summary>
    Private Sub Setting_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Try
            Dim b As Brush, rect1 As Rectangle
            rect1 = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The stored value is passed to Color.FromArgb as a single ARGB integer, and the
            ' gradient runs diagonally from beige at the top left to that colour across the whole
            ' form rectangle.
            b = New Drawing2D.LinearGradientBrush(rect1, Color.Beige, Color.FromArgb(getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(b, rect1)
            b.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves only the numeric value into setting id 4, the same row Setting_Load reads back into
    ''' NumericUpDown1.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click




        Try
            If con.State = ConnectionState.Closed Then
                con.Open()

            End If

            str = "update setting set language=@language where id=4"
            Dim c As New SqlCommand
            c = New SqlCommand(str, con)
            ' CStr turns the decimal into text, for example 3 becomes "3", which the CInt on load
            ' turns back into 3.
            c.Parameters.Add("@language", SqlDbType.NVarChar).Value = CStr(NumericUpDown1.Value)
            c.ExecuteNonQuery()
            MsgBox("Data Saved Successfully")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which disposes the form.
    ''' </summary>
    Private Sub btncancel_Click(sender As Object, e As EventArgs) Handles btncancel.Click
        Me.Close()

    End Sub

   
    Private Sub GlassButton1_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton1.Click

    End Sub

    ''' <summary>
    ''' Saves the three header lines, or the disabled state, for the chosen page and user, and
    ''' reports the result through the shared status field stati in the Finally block.
    ''' </summary>
    Private Sub GlassButton3_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton3.Click
        Try


            Dim ex As Exception = Nothing
            Dim str As String
            Try

                ' stati starts at 1 so that the Finally block reports success unless the
                ' empty-input check below sets it back to 0.
                stati = 1

                ' Or evaluates both sides, and one empty value is enough to stop the save; nothing
                ' is written in that case.
                If cmbpageheader.Text = "" Or ComboBoxUserHeader.Text = "" Then
                    MsgBox("Please select Page and Username")
                    stati = 0
                ElseIf cmbpageheader.Text = "A4" Then


                    ' RadioButton1 means enable: an existing row for this user and page gets the
                    ' new header lines with state "enable", otherwise a new row is inserted.
                    If RadioButton1.Checked = True Then

                        Dim dtadpt As New SqlDataAdapter
                        Dim ds As New DataSet
                        ' This lookup decides between update and insert; any row with the same
                        ' user and page counts as existing.
                        dtadpt = New SqlDataAdapter("select username from reportheader where username=@username and page='A4'", con)
                        dtadpt.SelectCommand.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                        ds.Clear()
                        dtadpt.Fill(ds)
                        If ds.Tables(0).Rows.Count > 0 Then


                            Dim comm As New SqlClient.SqlCommand
                            ' The update changes only the header text and state, so margins saved
                            ' earlier through GlassButton5 stay as they are.
                            str = "update reportheader set header1=@header1, header2=@header2, header3=@header3, state=@state where page='A4' and username=@username"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            ' Saving a header leaves the stored margins of that user's row as they
                            ' are; the margin parameters are not used by this update.
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "enable"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text

                            comm.ExecuteNonQuery()


                        Else
                            Dim comm As New SqlClient.SqlCommand
                            ' A new row starts with all four margins at 0; GlassButton5 can only
                            ' change margins after this row exists.
                            str = "insert into reportheader (header1,header2,header3,topm,bottomm,leftm,rightm,state,page,username) values (@header1, @header2, @header3, @topm, @bottomm, @leftm, @rightm, @state, @page, @username)"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "enable"
                            comm.Parameters.Add("@page", SqlDbType.NVarChar).Value = "A4"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                            comm.ExecuteNonQuery()
                        End If
                        dtadpt.Dispose()
                        ds.Dispose()
                    End If

                    ' RadioButton2 means disable; it is tested on its own, so the enable branch
                    ' above and this one each run only when their own button is checked.
                    If RadioButton2.Checked = True Then

                        Dim dtadpt As New SqlDataAdapter
                        Dim ds As New DataSet
                        dtadpt = New SqlDataAdapter("select username from reportheader where username=@username and page='A4'", con)
                        dtadpt.SelectCommand.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                        ds.Clear()
                        dtadpt.Fill(ds)
                        If ds.Tables(0).Rows.Count > 0 Then


                            Dim comm As New SqlClient.SqlCommand

                            ' Disabling changes only the state; the stored header lines stay, so
                            ' enabling again with new text overwrites them.
                            str = "update reportheader set state='disable' where page='A4' and username=@username"
                            comm = New SqlCommand(str, con)
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                            comm.ExecuteNonQuery()

                        Else
                            Dim comm As New SqlClient.SqlCommand
                            ' When no row exists yet, disabling still inserts one holding the
                            ' typed header lines, zero margins and state "disable", so the row
                            ' exists for a later enable or margin save.
                            str = "insert into reportheader (header1,header2,header3,topm,bottomm,leftm,rightm,state,page,username) values (@header1, @header2, @header3, @topm, @bottomm, @leftm, @rightm, @state, @page, @username)"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "disable"
                            comm.Parameters.Add("@page", SqlDbType.NVarChar).Value = "A4"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text

                            comm.ExecuteNonQuery()
                        End If
                        dtadpt.Dispose()
                        ds.Dispose()
                    End If
                ElseIf cmbpageheader.Text = "A5" Then

                    ' The A5 branches are the same as the A4 ones, with every query and inserted
                    ' row limited to page 'A5'.
                    If RadioButton1.Checked = True Then
                        Dim dtadpt As New SqlDataAdapter
                        Dim ds As New DataSet
                        dtadpt = New SqlDataAdapter("select username from reportheader where username=@username and page='A5'", con)
                        dtadpt.SelectCommand.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                        ds.Clear()
                        dtadpt.Fill(ds)
                        If ds.Tables(0).Rows.Count > 0 Then


                            Dim comm As New SqlClient.SqlCommand
                            str = "update reportheader set header1=@header1, header2=@header2, header3=@header3, state=@state where page='A5' and username=@username"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "enable"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text

                            comm.ExecuteNonQuery()

                        Else
                            Dim comm As New SqlClient.SqlCommand
                            str = "insert into reportheader (header1,header2,header3,topm,bottomm,leftm,rightm,state,page,username) values (@header1, @header2, @header3, @topm, @bottomm, @leftm, @rightm, @state, @page, @username)"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "enable"
                            comm.Parameters.Add("@page", SqlDbType.NVarChar).Value = "A5"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                            comm.ExecuteNonQuery()
                        End If
                        dtadpt.Dispose()
                        ds.Dispose()
                       
                    End If

                    ' Same disable path as for A4, limited to the A5 row of the chosen user.
                    If RadioButton2.Checked = True Then

                        Dim dtadpt As New SqlDataAdapter
                        Dim ds As New DataSet
                        dtadpt = New SqlDataAdapter("select username from reportheader where username=@username and page='A5'", con)
                        dtadpt.SelectCommand.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                        ds.Clear()
                        dtadpt.Fill(ds)
                        If ds.Tables(0).Rows.Count > 0 Then


                            Dim comm As New SqlClient.SqlCommand

                            str = "update reportheader set state='disable' where page='A5' and username=@username"
                            comm = New SqlCommand(str, con)
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text
                            comm.ExecuteNonQuery()

                        Else
                            Dim comm As New SqlClient.SqlCommand
                            str = "insert into reportheader (header1,header2,header3,topm,bottomm,leftm,rightm,state,page,username) values (@header1, @header2, @header3, @topm, @bottomm, @leftm, @rightm, @state, @page, @username)"
                            comm.CommandType = CommandType.Text
                            comm.Connection = con
                            comm.CommandText = str
                            comm.Parameters.Add("@header1", SqlDbType.NVarChar).Value = TextBox1.Text.Trim
                            comm.Parameters.Add("@header2", SqlDbType.NVarChar).Value = TextBox2.Text.Trim
                            comm.Parameters.Add("@header3", SqlDbType.NVarChar).Value = TextBox3.Text.Trim
                            comm.Parameters.Add("@topm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@bottomm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@leftm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@rightm", SqlDbType.Float).Value = 0
                            comm.Parameters.Add("@state", SqlDbType.NVarChar).Value = "disable"
                            comm.Parameters.Add("@page", SqlDbType.NVarChar).Value = "A5"
                            comm.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserHeader.Text

                            comm.ExecuteNonQuery()
                        End If
                        dtadpt.Dispose()
                        ds.Dispose()

                    
                    End If

                End If

            Catch exx As Exception
                ' The exception is kept rather than shown here, so Finally shows exactly one
                ' message: the error, success, or the not-saved note.
                ex = exx
            Finally
                ' An error takes priority over stati, so a failed insert or update is never
                ' reported as saved even though stati is still 1.
                If Not ex Is Nothing Then
                    MessageBox.Show(ex.Message)
                ElseIf stati = 1 Then
                    MessageBox.Show("Saved Successfully")
                ElseIf stati = 0 Then
                    MessageBox.Show("Note Saved")

                End If
            End Try
        Catch exx As Exception

        End Try

    End Sub


  

    ''' <summary>
    ''' Closes the form in the same way as btncancel.
    ''' </summary>
    Private Sub GlassButton4_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton4.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the top, bottom and left margins for the chosen page and user by updating their
    ''' existing reportheader row; stati decides which message the Finally block shows.
    ''' </summary>
    Private Sub GlassButton5_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton5.Click
        Dim ex As Exception = Nothing
        Try

            ' stati is set to 1 before validation. The empty-input branch, or an update that finds
            ' no row, sets it back to 0, so Finally shows "Note Saved" instead of success.
            stati = 1


            Dim str As String
            Dim cmd As New SqlCommand






            ' As in the header save, one empty selection is enough to skip the update and report
            ' that nothing was saved.
            If cmbpage.Text = "" Or ComboBoxUserMargin.Text = "" Then
                stati = 0
                MsgBox("Please select page and username")
            ElseIf cmbpage.Text = "A4" Then
                ' The query only updates; it never inserts, so a user with no A4 row needs a
                ' header saved first. rightm is written as '0' here whatever the right margin box
                ' shows.
                str = "update reportheader set topm = @topm,bottomm = @bottomm, leftm = @leftm, rightm = '0'  where page='A4' and username=@username"
                cmd = New SqlCommand(str, con)
                ' The margins are sent as text taken from the controls' Text, for example "10",
                ' and the server converts them to the column type; text it cannot convert raises
                ' an error shown by Finally.
                cmd.Parameters.Add("@topm", SqlDbType.NVarChar).Value = topmargin.Text
                cmd.Parameters.Add("@bottomm", SqlDbType.NVarChar).Value = bottommargin.Text
                cmd.Parameters.Add("@leftm", SqlDbType.NVarChar).Value = leftmargin.Text
                cmd.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserMargin.Text.Trim
                ' ExecuteNonQuery returns the number of rows changed, so 0 means no row matched
                ' this page and user.
                If cmd.ExecuteNonQuery() = 0 Then stati = 0
            ElseIf cmbpage.Text = "A5" Then
                ' Same update as for A4, matching only the A5 row of the chosen user.
                str = "update reportheader set topm = @topm,bottomm = @bottomm, leftm = @leftm, rightm = '0' where page='A5' and username=@username"
                cmd = New SqlCommand(str, con)
                cmd.Parameters.Add("@topm", SqlDbType.NVarChar).Value = topmargin.Text
                cmd.Parameters.Add("@bottomm", SqlDbType.NVarChar).Value = bottommargin.Text
                cmd.Parameters.Add("@leftm", SqlDbType.NVarChar).Value = leftmargin.Text
                cmd.Parameters.Add("@username", SqlDbType.NVarChar).Value = ComboBoxUserMargin.Text.Trim
                If cmd.ExecuteNonQuery() = 0 Then stati = 0
            End If

        Catch exx As Exception
            ex = exx
        Finally
            If Not ex Is Nothing Then
                MessageBox.Show(ex.Message)
            ElseIf stati = 1 Then
                MessageBox.Show("Saved Successfully")
            ElseIf stati = 0 Then
                MessageBox.Show("Note Saved")
            End If
        End Try
    End Sub

 
    ''' <summary>
    ''' Shows Reportheaderpreview as a modal dialog, so this form waits until it closes; any
    ''' exception from it is ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Reportheaderpreview.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
