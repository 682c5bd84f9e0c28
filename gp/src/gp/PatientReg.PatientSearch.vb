' Handlers on the patient registration form that open lookup dialogs and size drop-down lists. The
' name and contact-number searches first check edit permission for the user name shown on MDIMain,
' then set public fields on FormSearchPatient (search words, a mode string and a label) before
' showing it modally. Pressing Enter in either search box reuses the matching click handler.
' Another handler checks that the typed id exists in patientmast before opening the camera dialog,
' and Enter in the family-name box opens SearchFamily.
Imports gp.vellenix.Data
Namespace gp
Partial Public Class PatientReg
    Inherits System.Windows.Forms.Form

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            ' The search dialog is reached only when this check returns True; otherwise the user
            ' is sent to the administrator.
            If permissions.ChkUserPermissionEdit(gp.MDIMain.lbluname.Text, "PatientRegistration", "True", "True") = True Then

                Dim str As String
                Dim names() As String
                Dim name As String
                Dim count As Integer
                str = txtpatientname.Text.Trim
                ' Up to three words, split on spaces, are copied into str1 to str3.
                names = str.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                ' The count equals the number of non-empty words, e.g. "  Ann  Lee " trims and
                ' splits to {"Ann","Lee"}, so count is 2 and only str1 and str2 are set.
                count = 0
                For Each name In names
                    count += 1
                Next
                If (count = 1) Then
                    FormSearchPatient.str1 = names(0).ToString
                End If
                If (count = 2) Then
                    FormSearchPatient.str1 = names(0).ToString
                    FormSearchPatient.str2 = names(1).ToString
                End If
                ' Words after the third are dropped, e.g. "Ann Marie Lee Smith" passes Ann, Marie
                ' and Lee.
                If (count >= 3) Then
                    FormSearchPatient.str1 = names(0).ToString
                    FormSearchPatient.str2 = names(1).ToString
                    FormSearchPatient.str3 = names(2).ToString
                End If
                ' This compares the untrimmed text, so only a truly empty box clears all three
                ' fields; a box of spaces gives count 0, and none of the assignments run.
                If (txtpatientname.Text = "") Then
                    FormSearchPatient.str1 = ""
                    FormSearchPatient.str2 = ""
                    FormSearchPatient.str3 = ""
                End If

                ' Mode "1" is used for the name search, while the contact search below sets "2"
                ' and fills ptname instead.
                FormSearchPatient.which = "1"
                FormSearchPatient.Label6.Text = "Patient"
                FormSearchPatient.ShowDialog()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
  
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If permissions.ChkUserPermissionEdit(gp.MDIMain.lbluname.Text, "PatientRegistration", "True", "True") = True Then
                If txtcontactno.Text <> "" Then
                    FormSearchPatient.which = "2"
                    FormSearchPatient.Label6.Text = "Patient"
                    ' The emptiness test above uses the untrimmed text, but the value passed on is
                    ' trimmed.
                    FormSearchPatient.ptname = txtcontactno.Text.Trim()
                    FormSearchPatient.ShowDialog()
                Else
                    MessageBox.Show("Please enter contact number")
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' The click handler ignores both arguments and catches its own exceptions, so
                ' passing the key event twice is harmless.
                ButtonSearch_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcontactno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcontactno.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Button3_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim adp As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter
            Dim ds As DataSet = New DataSet

            ' The id is passed as a parameter rather than concatenated into the SQL text.
            adp = New SqlClient.SqlDataAdapter("Select id from patientmast where id=@id", objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
            ds.Clear()
            adp.Fill(ds)
            ' With no matching row, Rows(0) throws, and the Catch shows the exception text
            ' followed by the prompt to check that the patient was saved.
            If ds.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                frmcamera.LabelWhich.Text = 1
                frmcamera.LabelPatientID.Text = txtpatientid.Text
                frmcamera.ShowDialog()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox("Please check patient saved or not", vbInformation)
        End Try
    End Sub

    Private Sub cmbreferedby_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbreferedby.DropDown
        Try
            Dim senderComboBox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            ' Starting from the current width means the list only ever grows, never shrinks back.
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
                Dim font As Font = senderComboBox.Font

                Dim itemWidth As Integer
                For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                    ' For example, with a width of 121 and an item measuring 180.4 pixels, CInt
                    ' rounds it to 180 and the list widens to 180.
                    itemWidth = CInt(g.MeasureString(s, font).Width)
                    If width < itemWidth Then
                        width = itemWidth
                    End If
                Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same widening as the referred-by list; a non-string item would fail the cast in the loop and
    ''' be swallowed, leaving the width unchanged.
    ''' </summary>
    Private Sub cmbOccupation_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOccupation.DropDown
        Try
            Dim senderComboBox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
                Dim font As Font = senderComboBox.Font

                Dim itemWidth As Integer
                For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                    itemWidth = CInt(g.MeasureString(s, font).Width)
                    If width < itemWidth Then
                        width = itemWidth
                    End If
                Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbfamilyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbfamilyname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Dim fname As String

                fname = cmbfamilyname.Text

                ' Mode 0 is set before the untrimmed family name is copied into the dialog's text
                ' box.
                SearchFamily.which = 0
                SearchFamily.txtfamilyname.Text = fname
                SearchFamily.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
