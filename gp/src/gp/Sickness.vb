Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Sickness certificate: the patient was unfit from one date to another with the illness in
''' TextBox1. Rows go to the certificate table with type 'Sickness'. selectsicknesspatient fills
''' the patient fields of the default instance; edit holds the id of a saved certificate to change.
''' </summary>
Public Class Sickness
    ''' <summary>
    ''' SQL helper whose con runs every query here; Save opens it when closed, while the adapters in
    ''' Load and editdetial are left to open it themselves during Fill.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Empty (or Nothing) means Save inserts a new row; any other value makes Load call editdetial
    ''' and Save update the row with that id instead.
    ''' </summary>
    Public edit As String
    Dim permissions As New PermissionCheck

    Private Sub Sickness_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing after close throws away all entered values, so the form's next opening starts
        ' from the blanks Load sets.
        Me.Dispose()
    End Sub

    Private Sub Sickness_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the id before closing keeps a later Save on this instance from overwriting the
        ' old certificate.
        edit = ""
    End Sub

    Private Sub Sickness_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Sickness_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every field is blanked first, so a form shown again does not keep the previous
            ' patient's data.
            cmbpatientname.Text = ""
            cmbgender.Text = ""
            txtpatientname.Text = ""
            TextBox1.Text = ""
            TextBox2.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim objadp As New SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            objadp.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            Dim objds As New DataSet
            objadp.Fill(objds)
            ' With no defaultdata row for the logged-in user, or a default of "All", the doctor
            ' list holds every name in doctmast; otherwise the list is emptied and only the
            ' default doctor's name is typed in.
            If objds.Tables(0).Rows.Count = 0 OrElse objds.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim objdsD As New DataSet
                Dim objadpD As New SqlDataAdapter("Select name from doctmast", objshelper.con)
                objadpD.Fill(objdsD)
                cmbdoctor.Items.Clear()
                For i As Integer = 0 To objdsD.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(objdsD.Tables(0).Rows(i)("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                cmbdoctor.Text = objds.Tables(0).Rows(0)("defaultdr").ToString
            End If
            ' editdetial runs last so the saved values replace the blanks and the default doctor
            ' set above.
            If edit <> "" Then
                editdetial()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbpatientname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatientname.SelectedIndexChanged
        ' Choosing a patient copies the name to TextBox2, whose TextChanged passes it on to
        ' txtpatientname, the field Save stores as pname.
        TextBox2.Text = cmbpatientname.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        txtpatientname.Text = TextBox2.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Nothing is written unless the permission check for Certificates passes.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                If objshelper.con.State = ConnectionState.Closed Then
                    objshelper.con.Open()
                End If
                Dim str As String
                ' Both statements force type to 'Sickness', so an update also keeps the row in
                ' this certificate kind.
                If edit = "" Then
                    str = "INSERT INTO [certificate]([pname],[type],[fromdate],[todate],[certificatedate],[dieasesname],[gender],[drname],[pid])VALUES(@pname,'Sickness',@fromdate,@todate,@certificatedate,@dieasesname,@gender,@drname,@pid)"
                Else
                    str = "UPDATE [certificate] SET [pname]=@pname,[type]='Sickness',[fromdate]=@fromdate,[todate]=@todate,[certificatedate]=@certificatedate,[dieasesname]=@dieasesname,[gender]=@gender,[drname]=@drname,[pid]=@pid Where id=@id"
                End If
                Dim objcmd As New SqlCommand(str, objshelper.con)
                objcmd.Parameters.AddWithValue("@pname", txtpatientname.Text)
                ' The pickers' display text is sent, so the dates reach the table in the format
                ' the controls show.
                objcmd.Parameters.AddWithValue("@fromdate", dtpfrom.Text)
                objcmd.Parameters.AddWithValue("@todate", dtpto.Text)
                objcmd.Parameters.AddWithValue("@certificatedate", todaydate.Text)
                objcmd.Parameters.AddWithValue("@dieasesname", TextBox1.Text)
                objcmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                objcmd.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                ' lblpid is blank unless a patient was chosen or a certificate loaded, and is
                ' saved as is.
                objcmd.Parameters.AddWithValue("@pid", lblpid.Text)
                If edit <> "" Then
                    ' @id is added only for the UPDATE, the only statement that uses it.
                    objcmd.Parameters.AddWithValue("@id", edit)
                End If
                objcmd.ExecuteNonQuery()
                ' The print dialog gets the name, the kind "sickness" and the pid in Label1; ID is
                ' set only when editing, so a new insert passes no id.
                certificate_print.pname = txtpatientname.Text
                certificate_print.whichs = "sickness"
                If edit <> "" Then
                    certificate_print.ID = edit
                End If
                certificate_print.Label1.Text = lblpid.Text
                certificate_print.ShowDialog()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the certificate whose id is in edit.
    ''' </summary>
    Function editdetial()
        ' Rows(0) throws when no certificate has that id; the catch shows the message and leaves
        ' the fields as they were.
        Try
            Dim objadp As New SqlDataAdapter("Select * from certificate where id=@id", objshelper.con)
            objadp.SelectCommand.Parameters.AddWithValue("@id", edit)
            Dim objds As New DataSet
            objadp.Fill(objds)
            ' Setting TextBox2 also fills txtpatientname through TextBox2_TextChanged.
            TextBox2.Text = objds.Tables(0).Rows(0)("pname").ToString
            cmbgender.Text = objds.Tables(0).Rows(0)("gender").ToString
            todaydate.Text = objds.Tables(0).Rows(0)("certificatedate").ToString
            TextBox1.Text = objds.Tables(0).Rows(0)("dieasesname").ToString
            dtpfrom.Text = objds.Tables(0).Rows(0)("fromdate").ToString
            dtpto.Text = objds.Tables(0).Rows(0)("todate").ToString
            cmbdoctor.Text = objds.Tables(0).Rows(0)("drname").ToString
            lblpid.Text = objds.Tables(0).Rows(0)("pid").ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' A newly chosen patient starts a new certificate.
            edit = ""
            ' The dialog is modal, so the patient fields are filled before this handler returns.
            selectsicknesspatient.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' A new Searchcertificate is docked in the main window and set to list sickness
            ' certificates; this form closes first so only the search remains open.
            Dim obj As New Searchcertificate
            obj.MdiParent = MDIMain
            obj.Dock = DockStyle.Fill
            obj.whichreport = "sickness"
            Me.Close()
            obj.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
