Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Death certificate of one patient. selectpatientdeathcertificate fills the patient fields and
''' Editdeathcertificate a saved certificate; both write into this form's default instance, and
''' Deathcertificateprint reads LabelPatientid from it. lblcid holds the id of the certificate being
''' edited, or is empty for a new one.
''' </summary>
Public Class Deathcertificate
    ''' <summary>
    ''' Helper whose con connection is shared by Load, Save and the delete check; this form opens it
    ''' when closed and never closes it.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Checks the user named in MDIMain.lbluname against the "Certificates" screen before Save,
    ''' Edit and Delete; New, Select and Print are not checked.
    ''' </summary>
    Dim permissions As New PermissionCheck

    ''' <summary>
    ''' Disposing on close means the next reference to the default instance builds a new form, which
    ''' the selection and edit dialogs then write into.
    ''' </summary>
    Private Sub Deathcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Deathcertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Deathcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opening here leaves the connection open after the adapters finish, because Fill only
        ' closes a connection it opened itself.
        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            ' Clearing first also empties lblcid, so a freshly loaded form always starts as a new
            ' certificate.
            clearall()
            ' The logged-in user's defaultdata row decides which doctors the combo offers.
            Dim da As New SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            cmbdoctor.Items.Clear()
            ' "All" offers every doctor; any other default doctor is the only one offered.
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                ' Also reached when the user has no defaultdata row, so such a user sees every
                ' doctor.
                Dim dsd As New DataSet
                Dim dad As New SqlDataAdapter("Select name from doctmast", objshelper.con)
                dad.Fill(dsd)
                For i As Integer = 0 To dsd.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(dsd.Tables(0).Rows(i)("name"))
                Next
            Else
                cmbdoctor.Items.Add(ds.Tables(0).Rows(0)("defaultdr").ToString)
            End If
        Catch ex As Exception
        End Try
        ' A separate Try, so a failure loading doctors still lets the causes list load.
        Try
            ' Causes already written on earlier certificates are offered again.
            Dim dsc As New DataSet
            ' The <>'' test drops both blank and NULL causes, and distinct keeps each text once.
            ' For example, three certificates reading "Cardiac arrest" give one item.
            Dim dac As New SqlDataAdapter("select distinct causeofdeath from deathcertificate where causeofdeath<>''", objshelper.con)
            dac.Fill(dsc)
            cmbcause.Items.Clear()
            For i As Integer = 0 To dsc.Tables(0).Rows.Count - 1
                cmbcause.Items.Add(dsc.Tables(0).Rows(i)("causeofdeath"))
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets every text field to empty and every date to today. Emptying lblcid is what makes the
    ''' next Save insert, and emptying LabelPatientid blocks Save until a patient is chosen again.
    ''' </summary>
    Public Sub clearall()
        LabelPatientid.Text = ""
        lblcid.Text = ""
        txtname.Text = ""
        ComboBoxRelation.Text = ""
        txtpname.Text = ""
        txtage.Text = ""
        cmbsex.Text = ""
        txtresident.Text = ""
        dtpfrom.Value = Date.Today
        dtpto.Value = Date.Today
        dtpdeath.Value = Date.Today
        TextBoxDeathTime.Text = ""
        cmbmanner.Text = ""
        cmbcause.Text = ""
        cmbpregnancy.Text = ""
        cmbdelivery.Text = ""
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' A newly chosen patient starts a new certificate.
            clearall()
            ' Modal, so the patient fields are filled on this form before control returns; nothing
            ' is read back here afterwards.
            selectpatientdeathcertificate.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Discards anything unsaved without asking, and the next Save inserts a new row.
    ''' </summary>
    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        clearall()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' The permission check runs before the patient check, so a user without save rights
            ' gets this message even with no patient chosen.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") = False Then
                MessageBox.Show("Please Contact Your Administrator")
                Exit Sub
            End If
            ' Only the patient id is required; every other field may be empty and is saved as an
            ' empty string.
            If LabelPatientid.Text = "" Then
                MessageBox.Show("Select Patient First")
                Exit Sub
            End If
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            ' The doctor's registration number is looked up by the name in the combo. When no
            ' doctor matches, ExecuteScalar gives Nothing and Convert.ToString turns it into an
            ' empty string, so doctorreg is saved empty.
            Dim regcmd As New SqlCommand("select RegNo from doctmast where name=@name", objshelper.con)
            regcmd.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorreg As String = Convert.ToString(regcmd.ExecuteScalar())
            Dim str As String
            ' The insert batch ends with scope_identity, so the ExecuteScalar below returns the
            ' new row's id.
            If lblcid.Text = "" Then
                str = "INSERT INTO deathcertificate (pid,pname,relation,psname,resident,datefrom,dateto,deathdate,deathtime,sex,age,manner,causeofdeath,doctor,pregnancy,delivery,doctorreg) VALUES (@pid,@pname,@relation,@psname,@resident,@datefrom,@dateto,@deathdate,@deathtime,@sex,@age,@manner,@causeofdeath,@doctor,@pregnancy,@delivery,@doctorreg); select scope_identity()"
            Else
                ' The update returns no result set, so ExecuteScalar gives Nothing here, and that
                ' value is not used.
                str = "UPDATE deathcertificate SET pid=@pid,pname=@pname,relation=@relation,psname=@psname,resident=@resident,datefrom=@datefrom,dateto=@dateto,deathdate=@deathdate,deathtime=@deathtime,sex=@sex,age=@age,manner=@manner,causeofdeath=@causeofdeath,doctor=@doctor,pregnancy=@pregnancy,delivery=@delivery,doctorreg=@doctorreg WHERE id=@id"
            End If
            Dim cmd As New SqlCommand(str, objshelper.con)
            cmd.Parameters.AddWithValue("@pid", LabelPatientid.Text)
            cmd.Parameters.AddWithValue("@pname", txtname.Text)
            cmd.Parameters.AddWithValue("@relation", ComboBoxRelation.Text)
            cmd.Parameters.AddWithValue("@psname", txtpname.Text)
            cmd.Parameters.AddWithValue("@resident", txtresident.Text)
            ' The dates are sent as the pickers' displayed text rather than as DateTime values, so
            ' the stored form follows the pickers' format.
            cmd.Parameters.AddWithValue("@datefrom", dtpfrom.Text)
            cmd.Parameters.AddWithValue("@dateto", dtpto.Text)
            cmd.Parameters.AddWithValue("@deathdate", dtpdeath.Text)
            cmd.Parameters.AddWithValue("@deathtime", TextBoxDeathTime.Text)
            cmd.Parameters.AddWithValue("@sex", cmbsex.Text)
            cmd.Parameters.AddWithValue("@age", txtage.Text)
            cmd.Parameters.AddWithValue("@manner", cmbmanner.Text)
            cmd.Parameters.AddWithValue("@causeofdeath", cmbcause.Text)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
            cmd.Parameters.AddWithValue("@pregnancy", cmbpregnancy.Text)
            cmd.Parameters.AddWithValue("@delivery", cmbdelivery.Text)
            cmd.Parameters.AddWithValue("@doctorreg", doctorreg)
            ' Only the update text has @id, so the parameter is added on that path alone.
            If lblcid.Text <> "" Then
                cmd.Parameters.AddWithValue("@id", lblcid.Text)
            End If
            ' For an insert the returned value is the identity; for example, a new row 57 makes
            ' lblcid "57", and a second Save then takes the update path.
            Dim newid As Object = cmd.ExecuteScalar()
            ' A new certificate keeps its own row's id, so Print and a second Save refer to it.
            If lblcid.Text = "" Then
                lblcid.Text = Convert.ToString(newid)
                MessageBox.Show("Saved successfully")
            Else
                MessageBox.Show("Updated successfully")
            End If
        Catch ex As Exception
            ' lblcid is unchanged on failure, so a failed insert is tried again as an insert.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            If permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                ' When this dialog leaves a saved certificate's id in lblcid, the next Save
                ' updates that row instead of inserting.
                Editdeathcertificate.ShowDialog()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If permissions.ChkUserPermissionDelete(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                ' Modal, so the existence check below sees the table after any delete made in the
                ' dialog.
                Deletedeathcertificate.ShowDialog()
                ' The certificate on screen may be the one just deleted.
                If lblcid.Text <> "" AndAlso objshelper.checkexist("id", "deathcertificate", lblcid.Text) = False Then
                    ' Clearing also empties lblcid, so a later Save inserts rather than updating a
                    ' row that is gone.
                    clearall()
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' Print needs a saved row id; an unsaved certificate has none.
            If lblcid.Text = "" Then
                MessageBox.Show("Please save the certificate first")
            Else
                ' deathid is set before the dialog is shown, so the print form has the id from the
                ' start.
                Deathcertificateprint.deathid = lblcid.Text
                Deathcertificateprint.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        ' Closing raises FormClosed, which disposes this instance.
        Me.Close()
    End Sub
End Class
End Namespace
