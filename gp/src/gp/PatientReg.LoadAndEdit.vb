' Drives the patient registration form: filling its lookup lists from RefMast, familymast and
' drugmast, setting up the form on load, saving edits to PatientMast and checking typed values as
' the user moves between fields. All queries run on the one shared objsqlhelper.con, which Load
' and the update open when they find it closed. The allergy panel round-trips through txtallergy
' as comma-joined drug names: Button4 writes the checked names into it, and fillallery(True,
' False) reads them back to re-tick the list. The family name combo and family id box keep each
' other in step through family_view while editable is False.
Imports System.Data.SqlClient
Namespace gp
Partial Public Class PatientReg
    Inherits System.Windows.Forms.Form

    Public Sub filldoctor()
        Try
            ' Binds the referrer combo with id as its value and name as its display text, through
            ' the helper's fillcombobox, sorted by name.
            objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", cmbreferedby)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the referrer combo as plain name strings with no bound id, so SelectedValue carries
    ''' no RefMast id after it runs.
    ''' </summary>
    Function fillreference()
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            adp = New SqlDataAdapter("select name from RefMast order by name", objsqlhelper.con)
            ds.Clear()
            adp.Fill(ds)
            ' The binding is removed first because WinForms does not allow Items to be changed
            ' while DataSource is set, so Items.Clear would otherwise throw.
            cmbreferedby.DataSource = Nothing
            cmbreferedby.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbreferedby.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
            adp.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Fills the family name combo with unbound name strings in ascending order; the
    ''' cmbfamilyname_DropDown width logic relies on these items being strings.
    ''' </summary>
    Function fillfamilycombo()
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            adp = New SqlDataAdapter("select name from familymast order by name asc", objsqlhelper.con)
            ds.Clear()
            ' Items are cleared before the fill, so repeated calls replace the list rather than
            ' appending to it.
            cmbfamilyname.Items.Clear()
            adp.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbfamilyname.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' The order matters: the connection is opened before any query, defaults and clear() run
    ''' before the caller's p1 and pname values are applied, and the drug list is loaded last.
    ''' </summary>
    Private Sub PatientReg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection object is shared with the rest of the form, so it is opened only when
            ' closed, to avoid an error on an already-open connection.
            If objsqlhelper.con.state = ConnectionState.Closed Then
                objsqlhelper.con.open()
            End If
            filldoctor()
            NewPatient(False)
            txtpatientname.select()
            clscommonfun.setlable(Me)

            ' Area and pin suggest from a custom source, while the combos suggest from their own
            ' item lists.
            txtarea.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            txtarea.AutoCompleteSource = AutoCompleteSource.CustomSource
            txtpin.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            txtpin.AutoCompleteSource = AutoCompleteSource.CustomSource
            cmbOccupation.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbOccupation.AutoCompleteSource = AutoCompleteSource.ListItems
            cmbdrincharge.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdrincharge.AutoCompleteSource = AutoCompleteSource.ListItems
            cmbstate.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbstate.AutoCompleteSource = AutoCompleteSource.ListItems
            cmbcitytownvillage.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbcitytownvillage.AutoCompleteSource = AutoCompleteSource.ListItems
            ' Starts the tick that keeps txtpatientid refreshed from the highest id in
            ' patientmast.
            Timer1.Enabled = True
            Timer1.Start()

            clear()
            ' p1 and pname are set outside this form before it loads; p1 = 1 runs the chknewadded
            ' path, and a non-empty pname pre-fills the patient name.
            If p1 = 1 Then
                chknewadded()
            End If
            If pname <> "" Then
                txtpatientname.Text = pname
            End If
            ' Load is the only caller here that passes fill True; drug names are appended without
            ' clearing, so another fill True call would add a second copy of every name.
            fillallery(False, True)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try



    End Sub

    ''' <summary>
    ''' check and fill are independent: fill appends every drugmast name to druglist, and check
    ''' re-ticks druglist from the comma-separated text in txtallergy. Any error is swallowed.
    ''' </summary>
    Function fillallery(ByVal check As Boolean, ByVal fill As Boolean)
        Try
            If fill = True Then
                Dim adp As New SqlDataAdapter
                Dim ds As New DataSet
                adp = New SqlDataAdapter("select name from drugmast", objsqlhelper.con)
                ds.Clear()
                adp.Fill(ds)
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    druglist.Items.Add(ds.Tables(0).Rows(i)("name"))
                Next
            End If

            If check = True Then
                ' Clears every tick first, so the list ends up showing exactly the names currently
                ' in txtallergy.
                For i = 0 To druglist.Items.Count - 1
                    If druglist.Items(i).Checked = True Then druglist.Items(i).Checked = False
                Next
                Dim k As String
                k = txtallergy.Text
                Dim c As Integer
                c = 0
                For i = 0 To txtallergy.Text.Length - 1
                    Dim ch As Char
                    ch = txtallergy.Text.Substring(i)
                    If ch = "," Then c = c + 1
                Next


                Dim charSeparators() As Char = {","}
                ' Matching is exact text equality with no trimming. For example, "A,B," splits
                ' into "A", "B" and "", so A and B are ticked, but "A, B" gives " B", which
                ' matches nothing.
                Dim result As String() = k.Split(charSeparators)
                For i = 0 To result.Length - 1
                    For j = 0 To druglist.Items.Count - 1
                        If druglist.Items(j).Text = result(i).ToString Then druglist.Items(j).Checked = True

                    Next
                Next


            End If

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Returns False for a blank name and also on any exception, because the caught error leaves
    ''' the default False. Only a completed ExecuteNonQuery returns True.
    ''' </summary>
    Function updatepatientmast() As Boolean
        ' birthdt stays Nothing when the birth date picker is disabled; in that case @BirthDate is
        ' sent as an empty string further down.
        Try
            Dim birthdt As String
            ' A blank or whitespace-only name stops the save before any SQL is built, and focus
            ' returns to the name box.
            If txtpatientname.Text.Trim = "" Then
                MsgBox("Please Enter PatientName")
                txtpatientname.Select()
                Return False
            End If
            If dtpbirthdt.Enabled = True Then
                ' Dates are stored as dd-MM-yyyy text strings, not as DateTime values. RegDate
                ' uses the same format.
                birthdt = dtpbirthdt.Value.ToString("dd-MM-yyyy")
            End If

            ' Every listed column is overwritten from the form on each save. The row is picked by
            ' id, which comes from txtpatientid.
            sql = "UPDATE PatientMast SET PatientName = @PatientName , " &
                  "RegDate = @RegDate , " &
                  "BirthDate = @BirthDate, " &
                  "Age = @Age, " &
                  "Gender = @Gender, " &
                  "Relation = @Relation, " &
                  "Familyid = @Familyid , " &
                  "Familyname = @Familyname, " &
                  "BloodGroup = @BloodGroup, " &
                  "Allergy = @Allergy , " &
                  "RefBy = @RefBy , " &
                  "Address = @Address," &
                  "CityTownVillage = @CityTownVillage , " &
                  "State = @State, " &
                  "ContactNo = @ContactNo, " &
                  "Area = @Area, " &
                  "Pin =@Pin, " &
                  "Country = @Country, " &
                  "Email = @Email, " &
                  "allergym = @allergym, " &
                  "month = @month, " &
                  "days = @days," &
                  "Occupation=@Occupation, " &
                  "smoke=@smoke, " &
                  "alcohol=@alcohol, " &
                  "drugabuse=@drugabuse, " &
                  "contact2=@contact2," &
                  "aadhar=@aadhar," &
                  "ration=@ration," &
                  "maritalstatus=@maritalstatus," &
                  "mothername=@mothername," &
                  "mrn=@mrn," &
                  "emergencyname=@emergencyname," &
                  "emergencycontactno=@emergencycontactno," &
                  "emergencyrelation=@emergencyrelation," &
                  "countrybirth=@countrybirth," &
                  "referenceid=@referenceid," &
                  "nib=@nib where id = @id"
            Dim cmd As New SqlCommand(sql, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@PatientName", txtpatientname.Text.Trim)
            cmd.Parameters.AddWithValue("@RegDate", dtpregdt.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("@BirthDate", If(birthdt, ""))
            cmd.Parameters.AddWithValue("@Age", txtage.Text)
            cmd.Parameters.AddWithValue("@Gender", CMBGENDER.Text.Trim)
            cmd.Parameters.AddWithValue("@Relation", txtrelation.Text)
            cmd.Parameters.AddWithValue("@Familyid", txtfamilyid.Text)
            cmd.Parameters.AddWithValue("@Familyname", cmbfamilyname.Text)
            cmd.Parameters.AddWithValue("@BloodGroup", cmbbloodgroup.Text)
            ' The Allergy column takes the free-text "other" box, while allergym further down
            ' takes the comma-joined drug list from txtallergy.
            cmd.Parameters.AddWithValue("@Allergy", txtallergyother.Text)
            cmd.Parameters.AddWithValue("@RefBy", cmbreferedby.Text)
            cmd.Parameters.AddWithValue("@Address", txtaddress.Text)
            cmd.Parameters.AddWithValue("@CityTownVillage", cmbcitytownvillage.Text)
            cmd.Parameters.AddWithValue("@State", cmbstate.Text)
            cmd.Parameters.AddWithValue("@ContactNo", txtcontactno.Text)
            cmd.Parameters.AddWithValue("@Area", txtarea.Text)
            cmd.Parameters.AddWithValue("@Pin", txtpin.Text)
            cmd.Parameters.AddWithValue("@Country", txtcountry.Text)
            cmd.Parameters.AddWithValue("@Email", txtemail.Text)
            cmd.Parameters.AddWithValue("@allergym", txtallergy.Text)
            cmd.Parameters.AddWithValue("@month", txtmonth.Text)
            cmd.Parameters.AddWithValue("@days", txtdays.Text)
            cmd.Parameters.AddWithValue("@Occupation", cmbOccupation.Text)
            cmd.Parameters.AddWithValue("@smoke", cmbsmoke.Text)
            cmd.Parameters.AddWithValue("@alcohol", cmbalcohol.Text)
            ' The drugabuse column is filled from the tobacco combo.
            cmd.Parameters.AddWithValue("@drugabuse", cmbtobacco.Text)
            cmd.Parameters.AddWithValue("@contact2", txtcontactno2.Text)
            cmd.Parameters.AddWithValue("@aadhar", TextBoxAadhar.Text.Trim)
            cmd.Parameters.AddWithValue("@ration", TextBoxRation.Text.Trim)
            cmd.Parameters.AddWithValue("@maritalstatus", ComboBoxMarital.Text.Trim)
            cmd.Parameters.AddWithValue("@mothername", TextBoxMotherName.Text.Trim)
            cmd.Parameters.AddWithValue("@mrn", TextBoxMRN.Text.Trim)
            cmd.Parameters.AddWithValue("@emergencyname", TextBoxEMRGName.Text.Trim)
            cmd.Parameters.AddWithValue("@emergencycontactno", TextBoxEMRGContactNo.Text.Trim)
            cmd.Parameters.AddWithValue("@emergencyrelation", TextBoxEMRGRelation.Text.Trim)
            cmd.Parameters.AddWithValue("@countrybirth", TextBoxCountryBirth.Text.Trim)
            cmd.Parameters.AddWithValue("@referenceid", TextBoxReferenceNo.Text.Trim)
            cmd.Parameters.AddWithValue("@nib", TextBoxNIB.Text.Trim)
            cmd.Parameters.AddWithValue("@id", txtpatientid.Text)
            ' Re-opened here because the shared connection may have been closed elsewhere since
            ' Load ran.
            If objsqlhelper.con.state = ConnectionState.Closed Then
                objsqlhelper.con.open()
            End If
            cmd.ExecuteNonQuery()
            MsgBox("Updated successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Patient Registration")
            ' The return value is set only after the command completes; an exception skips this
            ' line, so the function returns False.
            updatepatientmast = True
            Exit Function


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Builds a comma-joined string from the checked drugs, with a comma after every name. For
    ''' example, ticking A and B gives "A,B,". It then closes the panel. With nothing checked, str
    ''' stays Nothing and txtallergy is left empty.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim str As String
            Dim i As Integer
            For i = 0 To druglist.CheckedItems.Count - 1
                If str = "" Then
                    str = druglist.CheckedItems(i).Text & ","

                Else
                    str = str & druglist.CheckedItems(i).Text & ","
                End If

            Next
            txtallergy.Text = str
            Panel2.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the allergy panel without copying the ticks, so txtallergy keeps its previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel2.Visible = False
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both this handler and the CheckStateChanged handler tie the birth date picker's Enabled to
    ''' the box. An Indeterminate state matches neither branch and leaves the picker as it was.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIRTHDATECHK.CheckedChanged
        If BIRTHDATECHK.CheckState = CheckState.Checked Then
            dtpbirthdt.Enabled = True

        End If
        If BIRTHDATECHK.CheckState = CheckState.Unchecked Then
            dtpbirthdt.Enabled = False

        End If
    End Sub

    Private Sub BIRTHDATECHK_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BIRTHDATECHK.CheckStateChanged
        If BIRTHDATECHK.CheckState = CheckState.Checked Then
            dtpbirthdt.Enabled = True

        End If
        If BIRTHDATECHK.CheckState = CheckState.Unchecked Then
            dtpbirthdt.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Each change to the birth date recomputes the age fields through agecalucalation.
    ''' </summary>
    Private Sub dtpbirthdt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpbirthdt.ValueChanged
        Try
            agecalucalation()
        Catch ex As Exception
        End Try

    End Sub
    Sub agecalucalation()
        Try
            ' The round trip through ToShortDateString turns both values back into DateTimes,
            ' which drops the time of day before the two are compared.
            Dim dt As DateTime = dtpbirthdt.Value.ToShortDateString
            Dim dtpresnt As DateTime = Now.ToShortDateString
            fage = New Age(dt, dtpresnt)

            ' The Years, Months and Days of the Age result go into the three age boxes. Those
            ' boxes' Leave handlers separately cap them at 120, 11 and 30.
            txtage.Text = fage.Years
            txtmonth.Text = fage.Months
            txtdays.Text = fage.Days

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' Checks edit permission for the user name shown on MDIMain. When it is granted, the
            ' old-patient picker opens as a modal dialog with its delete button hidden and Label6
            ' set to 1.
            If permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "PatientRegistration", "True", "True") = True Then
                frmoldpatient.Label6.Text = 1
                frmoldpatient.btndelete.Visible = False
                frmoldpatient.ShowDialog()
                frmoldpatient.txtpatientname.Focus()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            frmcamera.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            ' With delete permission, the same picker opens modeless and this handler does not
            ' change btndelete.
            If permissions.ChkUserPermissionDelete(MDIMain.lbluname.Text, "PatientRegistration", "True", "True") = True Then
                frmoldpatient.Show()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Try

            ' The which marker is set before the modal dialog is shown, so that dialog can read it
            ' while it runs.
            frmrefmaster.which = "REG"
            frmrefmaster.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Opens the family master, starts a new record there, and pre-fills it with the family name
    ''' typed here. whichfrm records that the request came from patient registration.
    ''' </summary>
    Private Sub ADDPBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDPBOX.Click
        Try
            frmfamilymaster.Show()
            frmfamilymaster.AddDocmastRec()
            frmfamilymaster.txtfamilyname.Text = cmbfamilyname.Text
            frmfamilymaster.whichfrm = "patientreg"

        Catch ex As Exception


        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' Runs on every tick and overwrites txtpatientid with whatever Getid returns for the
            ' highest patientmast id. Any error is ignored until the next tick.
            txtpatientid.Text = Getid("select max(id) from patientmast")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnsticker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsticker.Click
        Try
            multisticker.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Widens the drop-down to fit the widest item text in the combo's font. The width only ever
    ''' grows; it never shrinks below the current DropDownWidth.
    ''' </summary>
    Private Sub cmbfamilyname_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmbfamilyname.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
                Dim font As Font = senderComboBox.Font

                For Each s As String In CType(sender, ComboBox).Items
                    Dim newWidth As Integer = CInt(g.MeasureString(s, font).Width)
                    If width < newWidth Then width = newWidth
                Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception
        End Try

    End Sub
    Private Sub cmbfamilyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfamilyname.TextChanged
        Try
            ' While editable is False, a family name maps to its id through family_view. When
            ' there is no match, Rows(0) throws, the error is swallowed, and txtfamilyid keeps its
            ' old value.
            If editable = False Then
                Dim adp As New SqlDataAdapter
                Dim ds As New DataSet

                adp = New SqlDataAdapter("select id from family_view where name = @name", objsqlhelper.con)
                adp.SelectCommand.Parameters.AddWithValue("@name", cmbfamilyname.Text)
                ds.Clear()
                adp.Fill(ds)
                ' Setting txtfamilyid raises its TextChanged handler, which looks the name back up
                ' by id; the two handlers keep name and id in step.
                txtfamilyid.Text = ds.Tables(0).Rows(0)("id")

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CMBGENDER_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CMBGENDER.KeyPress
        ' Letters typed into the gender combo are turned into upper case as they are entered.
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If

    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' which is set to 0 and the current family text is passed in before the search dialog
            ' opens modally.
            SearchFamily.which = 0
            SearchFamily.txtfamilyname.Text = cmbfamilyname.Text
            SearchFamily.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnaddallergy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddallergy.Click
        Try
            Panel2.Visible = True
            ' Shows the allergy panel and re-ticks the drug list from txtallergy without reloading
            ' drugmast.
            fillallery(True, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtfamilyid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfamilyid.TextChanged
        Try
            ' The reverse of the name lookup: an id that is not found leaves cmbfamilyname
            ' unchanged, because the exception is swallowed.
            If editable = False Then
                Dim adp As New SqlDataAdapter
                Dim ds As New DataSet

                adp = New SqlDataAdapter("select name from family_view where id = @id", objsqlhelper.con)
                adp.SelectCommand.Parameters.AddWithValue("@id", txtfamilyid.Text)
                ds.Clear()
                adp.Fill(ds)
                cmbfamilyname.Text = ds.Tables(0).Rows(0)("name")
            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress

        Try
            ' Only digits and control characters such as backspace get through; any other key is
            ' dropped and the user is warned. The age, month and day boxes below use the same
            ' rule.
            If Not Char.IsDigit(e.KeyChar) And Not (Char.IsControl(e.KeyChar)) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtage.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And Not (Char.IsControl(e.KeyChar)) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtmonth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmonth.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And Not (Char.IsControl(e.KeyChar)) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtdays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdays.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And Not (Char.IsControl(e.KeyChar)) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtage.Leave
        Try
            ' Values above 120 are cleared and focus goes back to the box. An empty box makes CInt
            ' throw, and that error is swallowed, so leaving the box blank is allowed.
            If CInt(txtage.Text) > 120 Then
                MsgBox("Age can not be greater than 120")
                txtage.Text = ""
                txtage.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtmonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmonth.Leave
        Try
            ' Months run 0 to 11; for example, 12 is rejected and cleared. An empty box passes
            ' through the swallowed CInt error.
            If CInt(txtmonth.Text) > 11 Then
                MsgBox("Month can not be greater than 11")
                txtmonth.Text = ""
                txtmonth.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtdays_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdays.Leave
        Try
            ' Days are capped at 30; for example, 31 is rejected and cleared. An empty box passes
            ' silently.
            If CInt(txtdays.Text) > 30 Then
                MsgBox("Days can not be greater than 30")
                txtdays.Text = ""
                txtdays.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtcontactno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcontactno.Leave
        Try
            ' An empty contact number is allowed. Otherwise any length other than 10 only shows a
            ' warning: the text is kept and focus is not returned to the box.
            If txtcontactno.Text <> "" Then
                If Not Len(txtcontactno.Text) = 10 Then
                    MessageBox.Show("Please enter 10 digit mobile no")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Opens the second sticker form as a modal dialog; btnsticker opens multisticker the
            ' same way.
            multisticker1.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub
End Class
End Namespace
