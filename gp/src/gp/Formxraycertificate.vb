' Creates, edits and prints x-ray certificates, which are stored as rows of the certificate table
' with type 'xray', and keeps named x-ray report templates in xraytemplate. On load the form opens
' the shared connection, fills the template list, builds the doctor list from the current user's
' defaultdata row, and, when edit holds an id, fills the fields from that certificate. Select
' blanks the patient fields and opens the shared patient picker. Save then updates or inserts,
' keyed on the id in TextBoxCNo. Print hands that id to certificate_print. The template buttons
' save, load or delete report text under the name in ComboBoxMr, and saving or deleting a template
' refreshes the list through loadtemplate.
Imports System.Data.SqlClient
Namespace gp
Public Class Formxraycertificate
    ''' <summary>
    ''' Its con is the one connection every query and command on this form runs on. Load, Save and
    ''' template save open it if it is closed. ExecuteNonQuery needs an open connection, while
    ''' SqlDataAdapter.Fill opens a closed one itself.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' Id of the certificate to show, set by the caller before the form loads. Load reads it once,
    ''' so changing it afterwards has no effect. In VB a Nothing string compares equal to "", so an
    ''' unset value acts like a blank one and getdataxray is skipped.
    ''' </summary>
    Public edit As String
    Private Sub Formxraycertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Formxraycertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                ' Closing runs FormClosed, which disposes the form.
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Formxraycertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening here leaves the connection open for the later commands on this form, such as
            ' the template delete, which does no state check of its own.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            loadtemplate()
            ComboBoxMr.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            ComboBoxMr.AutoCompleteSource = AutoCompleteSource.ListItems
            ' Date.Today becomes text in the current culture's date format. Save sends that text
            ' unchanged as @certidate, so SQL Server must be able to read that format.
            certidate.Text = Date.Today
            Dim dsddrname As New DataSet
            Dim sqladptddr As New SqlDataAdapter
            sqladptddr = New SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            ' Looks up the signed-in user by the name shown on the main MDI window.
            sqladptddr.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            dsddrname.Clear()
            sqladptddr.Fill(dsddrname)
            ' A user without a defaultdata row is treated as "All", so a saved certificate named
            ' by edit still loads. "All" lists every doctor; any other value offers only that one
            ' doctor.
            If dsddrname.Tables(0).Rows.Count = 0 OrElse dsddrname.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim ssqlcmdDR As New SqlDataAdapter
                Dim sdsddr = New DataSet
                ssqlcmdDR = New SqlDataAdapter("Select name from doctmast", objshelper.con)
                ssqlcmdDR.Fill(sdsddr)
                cmbdoctor.Items.Clear()
                For i = 0 To sdsddr.Tables(0).Rows.Count - 1
                    ' Each doctor name is added as the raw column value, and Save later reads back
                    ' whatever cmbdoctor.Text holds.
                    cmbdoctor.Items.Add(sdsddr.Tables(0).Rows(i)("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                ' The single default doctor becomes the only choice, although getdataxray may
                ' later put a different name into cmbdoctor.Text.
                cmbdoctor.Items.Add(dsddrname.Tables(0).Rows(0)("defaultdr").ToString)
            End If

            If edit <> "" Then
                ' Loading the certificate last means its doctor and fields overwrite the defaults
                ' just set, including today's date.
                getdataxray()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' Blanking the certificate number as well as the patient fields makes the next Save
            ' insert a new certificate instead of overwriting the one shown.
            TextBoxCNo.Text = ""
            TextBoxPName.Text = ""
            TextBoxPID.Text = ""
            TextBoxXray.Text = ""
            TextBoxDetail.Text = ""

            ' what tells the shared picker which form asked for a patient.
            selectfitnesspatient.what = "xray"
            selectfitnesspatient.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' Nothing is written unless the user holds save rights on Certificates; otherwise only
            ' the administrator message appears.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                ' A blank patient id stops the save, so no certificate can be stored without a
                ' patient.
                If TextBoxPID.Text <> "" Then

                    If objshelper.con.State = ConnectionState.Closed Then
                        objshelper.con.Open()
                    End If
                    Dim cmd As New SqlCommand
                    Dim ds = New DataSet
                    Dim sqlcmd As New SqlDataAdapter
                    sqlcmd = New SqlDataAdapter("Select id from certificate where id=@id", objshelper.con)
                    sqlcmd.SelectCommand.Parameters.AddWithValue("@id", TextBoxCNo.Text)
                    ds.Clear()
                    sqlcmd.Fill(ds)
                    Dim sqlstring As String
                    ' An existing certificate is updated only when TextBoxCNo holds an id already
                    ' in the table. Selecting a patient blanks it, so the next Save inserts. The
                    ' insert writes the new id back, so pressing Save again updates that row.
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' One @certidate value fills fromdate, todate and certificatedate, because
                        ' an x-ray certificate covers a single day. Type is fixed to 'xray',
                        ' gender is stored blank, and TextBoxXray goes into referto.
                        sqlstring = "UPDATE [certificate] SET [pname]= @pname,[type]='xray',[fromdate]=@certidate,[todate] = @certidate,[certificatedate]=@certidate,[dieasesname]=@dieasesname ,[gender]='' ,[drname]=@drname,[referto]=@referto,[pid]=@pid Where id=@id"
                        cmd = New SqlCommand(sqlstring, objshelper.con)
                        cmd.Parameters.AddWithValue("@pname", TextBoxPName.Text)
                        cmd.Parameters.AddWithValue("@certidate", certidate.Text)
                        cmd.Parameters.AddWithValue("@dieasesname", TextBoxDetail.Text)
                        cmd.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                        cmd.Parameters.AddWithValue("@referto", TextBoxXray.Text)
                        cmd.Parameters.AddWithValue("@pid", TextBoxPID.Text)
                        cmd.Parameters.AddWithValue("@id", TextBoxCNo.Text)
                        cmd.ExecuteNonQuery()
                        MessageBox.Show("Updated successfully")

                    Else
                        ' The appended SELECT SCOPE_IDENTITY() returns the identity value created
                        ' by this insert in the same batch, so one round trip both saves the row
                        ' and yields its new id.
                        sqlstring = "INSERT INTO [certificate]([pname],[type],[fromdate],[todate],[certificatedate],[dieasesname],[gender],[drname],[referto],[pid])VALUES(@pname,'xray',@certidate,@certidate,@certidate,@dieasesname,'',@drname,@referto,@pid); SELECT SCOPE_IDENTITY()"
                        cmd = New SqlCommand(sqlstring, objshelper.con)
                        cmd.Parameters.AddWithValue("@pname", TextBoxPName.Text)
                        cmd.Parameters.AddWithValue("@certidate", certidate.Text)
                        cmd.Parameters.AddWithValue("@dieasesname", TextBoxDetail.Text)
                        cmd.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                        cmd.Parameters.AddWithValue("@referto", TextBoxXray.Text)
                        cmd.Parameters.AddWithValue("@pid", TextBoxPID.Text)
                        ' ExecuteScalar returns the identity as a numeric object, and
                        ' Convert.ToString turns, for example, 57 into "57". This shows the number
                        ' and turns the next Save into an update.
                        TextBoxCNo.Text = Convert.ToString(cmd.ExecuteScalar())
                        MessageBox.Show("Saved successfully")

                    End If
                Else
                    MessageBox.Show("Select Patient First")
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the certificate whose id is in edit. If no row matches, the error is shown and the
    ''' fields keep whatever was already set. DBNull columns load as blank. Nothing is returned.
    ''' </summary>
    Public Function getdataxray()
        Try

            ' Relies on Load having opened the connection, although Fill would open it anyway.
            Dim sqlcmdrecg As New SqlDataAdapter("Select * from certificate where id=@id", objshelper.con)
            sqlcmdrecg.SelectCommand.Parameters.AddWithValue("@id", edit)
            Dim ds As New DataSet()
            ds.Clear()
            sqlcmdrecg.Fill(ds)
            TextBoxCNo.Text = ds.Tables(0).Rows(0)("id").ToString
            TextBoxPID.Text = ds.Tables(0).Rows(0)("pid").ToString
            TextBoxPName.Text = ds.Tables(0).Rows(0)("pname").ToString
            certidate.Text = ds.Tables(0).Rows(0)("certificatedate").ToString
            TextBoxDetail.Text = ds.Tables(0).Rows(0)("dieasesname").ToString
            cmbdoctor.Text = ds.Tables(0).Rows(0)("drname").ToString
            TextBoxXray.Text = ds.Tables(0).Rows(0)("referto").ToString
            sqlcmdrecg.Dispose()
            ds.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            If permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                ' The edit picker only opens modally after the edit permission check passes.
                Editxraycertificate.ShowDialog()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' TextBoxCNo is filled when a certificate was loaded through edit or saved. Otherwise
            ' the print form gets a blank id.
            certificate_print.ID = TextBoxCNo.Text
            ' whichs names the certificate type to print, matching the 'xray' value written by
            ' Save.
            certificate_print.whichs = "xray"
            certificate_print.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A template needs a name, since the name is its only key here.
            If ComboBoxMr.Text <> "" Then
                If objshelper.con.State = ConnectionState.Closed Then
                    objshelper.con.Open()
                End If
                Dim cmd As New SqlCommand
                Dim ds = New DataSet
                Dim sqlcmd As New SqlDataAdapter
                ' An exact name lookup decides update versus insert, so saving under an existing
                ' name replaces that template's report rather than adding a second row.
                sqlcmd = New SqlDataAdapter("Select name from xraytemplate where name=@name", objshelper.con)
                sqlcmd.SelectCommand.Parameters.AddWithValue("@name", ComboBoxMr.Text)
                ds.Clear()
                sqlcmd.Fill(ds)
                Dim sqlstring As String
                If ds.Tables(0).Rows.Count > 0 Then
                    sqlstring = "UPDATE [xraytemplate] SET [report]= @report Where name=@name"
                    cmd = New SqlCommand(sqlstring, objshelper.con)
                    cmd.Parameters.AddWithValue("@report", TextBoxDetail.Text)
                    cmd.Parameters.AddWithValue("@name", ComboBoxMr.Text)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Updated successfully")
                Else
                    sqlstring = "INSERT INTO [xraytemplate]([name],[report])VALUES(@name,@report)"
                    cmd = New SqlCommand(sqlstring, objshelper.con)
                    cmd.Parameters.AddWithValue("@name", ComboBoxMr.Text)
                    cmd.Parameters.AddWithValue("@report", TextBoxDetail.Text)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Saved successfully")
                End If
                ' Reloads the list so a newly saved name shows up at once.
                loadtemplate()
                sqlcmd.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Template can not be blank")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        Try
            If ComboBoxMr.Text <> "" Then
                Dim sqlcmd As New SqlDataAdapter
                Dim ds = New DataSet
                sqlcmd = New SqlDataAdapter("Select report,name from xraytemplate where name=@name", objshelper.con)
                sqlcmd.SelectCommand.Parameters.AddWithValue("@name", ComboBoxMr.Text)
                ds.Clear()
                sqlcmd.Fill(ds)
                ' If no template has this name, Rows(0) throws. The empty Catch swallows the
                ' error, and both fields keep their old text.
                TextBoxDetail.Text = ds.Tables(0).Rows(0)("report").ToString
                ' The template name is copied into TextBoxXray, which Save stores as referto on
                ' the certificate.
                TextBoxXray.Text = ds.Tables(0).Rows(0)("name").ToString
                sqlcmd.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please select template")
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim cmd As New SqlCommand
            If ComboBoxMr.Text <> "" Then
                If (MsgBox("Do you want to delete this template", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes) Then
                    Dim sqlstrng As String
                    sqlstrng = "delete from xraytemplate where name=@name"
                    cmd = New SqlCommand(sqlstrng, objshelper.con)
                    cmd.Parameters.AddWithValue("@name", ComboBoxMr.Text)
                    ' Removes every row with this name. A name with no rows deletes nothing, yet
                    ' the success message still appears.
                    cmd.ExecuteNonQuery()
                    MsgBox("Deleted Successfully")
                    loadtemplate()
                Else
                    ' Answering No just returns focus to the form.
                    Me.Focus()
                End If
            Else
                MessageBox.Show("Please select template")
            End If

        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadtemplate()
        Try
            Dim ds As New DataSet
            Dim sqlcmd As New SqlDataAdapter
            ' distinct lists a name once even if several rows share it, and the list is sorted A
            ' to Z.
            sqlcmd = New SqlDataAdapter("Select distinct name from xraytemplate order by name asc", objshelper.con)
            ds.Clear()
            sqlcmd.Fill(ds)
            ' Clearing first stops the list from gaining duplicates each time it is reloaded.
            ComboBoxMr.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxMr.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
            sqlcmd.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Widens the drop-down so the longest template name fits, measured in the combo's own font.
    ''' The width only grows, never shrinks. For example, with a DropDownWidth of 120 and a longest
    ''' name measuring 180.6 pixels, CInt rounds it to 181, which becomes the new width.
    ''' </summary>
    Private Sub ComboBoxMr_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxMr.DropDown
        Try
            Dim senderComboBox = DirectCast(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            ' The Graphics object is disposed by Using once the measuring is done.
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font
            For Each s As String In DirectCast(sender, ComboBox).Items
                Dim newWidth As Integer = CInt(g.MeasureString(s, font).Width)

                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ComboBoxMr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxMr.KeyPress
        Try
            ' Letters typed into the template box become upper case, so names keyed in here are
            ' stored in capitals. Pasted text does not raise KeyPress and is left as is.
            If Char.IsLetter(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
