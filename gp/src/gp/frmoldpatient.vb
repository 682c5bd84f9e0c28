Namespace gp
''' <summary>
''' Patient search list shared by several screens; the grid shows at most 200 rows of
''' View_SearchPatient1, newest id first. OK, Enter in the grid, a double-click and the picture box
''' all lead to PictureBox1_Click, where Label6.Text picks the receiver. Mode 0 fills the active OPD
''' child and mode 1 fills PatientReg, both from a fresh read of the full row. Mode 2 copies id and
''' name to PatientOPDReceipt, and mode 3 starts a receipt in the active opdreceipt child. The
''' caller sets Label6 before the pick, and modes 0 and 1 empty it.
''' </summary>
Public Class frmoldpatient
    Private objclscommonfun
    Private objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' True when the chosen patient's BirthDate is non-empty. It is set and read only in the
    ''' PatientReg branch of the pick.
    ''' </summary>
    Dim chb As Boolean
    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            ' Enter runs the partial search, selects the first row and moves focus to the grid, so
            ' a second Enter makes the pick. With no row at all, Rows(0) throws and the empty
            ' Catch stops before focus moves.
            If e.KeyCode = Keys.Enter Then
                procfindpatientdetails()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds one of three filters from the five boxes. Patient id alone gives an exact id match,
    ''' and family id alone gives an exact family id match. Anything else uses prefix matches on id,
    ''' family id and contact number and contains matches on family name and patient name; empty
    ''' boxes become "%" or "%%". Example: id "12" alone finds only patient 12, but id "12" with
    ''' name "ra" finds 12, 120 or 1234 when the name contains "ra".
    ''' </summary>
    Public Sub procfindpatientdetails()
        Try
            Dim sqldataadapterpatientid As New SqlClient.SqlDataAdapter
            Dim datatablepatientid As New DataSet
            Dim myTable As New DataGridTableStyle
            Dim myQuery As String
            Dim myCol As New DataGridTextBoxColumn

            If txtpatientid.Text <> "" And txtfamilyid.Text = "" And txtfamilyname.Text = "" And txtcontactno.Text = "" And txtpatientname.Text = "" Then
                myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
                myQuery = myQuery & " where id="
                ' Each quote is doubled so the typed text stays inside its literal: a'b becomes
                ' 'a''b'.
                myQuery = myQuery & "'" & txtpatientid.Text.Trim().Replace("'", "''") & "' and "
                myQuery = myQuery & "Familyid like '" & txtfamilyid.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "Familyname like '" & txtfamilyname.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "contactno like '" & txtcontactno.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "PatientName like"
                myQuery = myQuery & "'%" & txtpatientname.Text.Trim().Replace("'", "''") & "%' ORDER BY ID desc"
            ElseIf txtpatientid.Text = "" And txtfamilyid.Text <> "" And txtfamilyname.Text = "" And txtcontactno.Text = "" And txtpatientname.Text = "" Then
                myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
                myQuery = myQuery & " where id like "
                myQuery = myQuery & "'" & txtpatientid.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "Familyid='" & txtfamilyid.Text.Trim().Replace("'", "''") & "' and "
                myQuery = myQuery & "Familyname like '%" & txtfamilyname.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "contactno like '" & txtcontactno.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "PatientName like"
                myQuery = myQuery & "'%" & txtpatientname.Text.Trim().Replace("'", "''") & "%' ORDER BY ID desc"
            Else
                myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
                myQuery = myQuery & " where id like "
                myQuery = myQuery & "'" & txtpatientid.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "Familyid like '" & txtfamilyid.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "Familyname like '%" & txtfamilyname.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "contactno like '" & txtcontactno.Text.Trim().Replace("'", "''") & "%' and "
                myQuery = myQuery & "PatientName like"
                myQuery = myQuery & "'%" & txtpatientname.Text.Trim().Replace("'", "''") & "%' ORDER BY ID desc"
            End If
            ' The first table of the returned DataSet becomes the grid's source.
            datatablepatientid = objsqlhelper.funselectstatement(myQuery, "table1")
            grdpatientdetails.DataSource = datatablepatientid.Tables(0)

            ' Headers are set by position and follow the order of the select list. If the query's
            ' columns are reordered, these lines must be reordered to match.
            grdpatientdetails.Columns(0).HeaderText = "PatientID"
            grdpatientdetails.Columns(1).HeaderText = "PatientName"
            grdpatientdetails.Columns(2).HeaderText = "ContactNo"
            grdpatientdetails.Columns(3).HeaderText = "RegDate"
            grdpatientdetails.Columns(4).HeaderText = "ReferenceID"
            grdpatientdetails.Columns(5).HeaderText = "FamilyID"
            grdpatientdetails.Columns(6).HeaderText = "FamilyName"
            grdpatientdetails.Columns(7).HeaderText = "Area"
            grdpatientdetails.Columns(8).HeaderText = "Address"
            grdpatientdetails.Columns(9).HeaderText = "LastVisit"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same query as the general branch of procfindpatientdetails, without the exact-match cases.
    ''' Load calls it after emptying the boxes, so the list opens on the 200 newest patients.
    ''' </summary>
    Public Sub loaddata()
        Try
            Dim Sqldtrid As New SqlClient.SqlDataAdapter
            Dim Ds As New DataSet
            Dim myQuery As String
            Dim myTable As New DataGridTableStyle
            Dim myCol As New DataGridTextBoxColumn
            myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
            myQuery = myQuery & " where id like "
            myQuery = myQuery & "'" & txtpatientid.Text.Trim().Replace("'", "''") & "%' and "
            myQuery = myQuery & "Familyid like '" & txtfamilyid.Text.Trim().Replace("'", "''") & "%' and "
            myQuery = myQuery & "Familyname like '%" & txtfamilyname.Text.Trim().Replace("'", "''") & "%' and "
            myQuery = myQuery & "contactno like '" & txtcontactno.Text.Trim().Replace("'", "''") & "%' and "
            myQuery = myQuery & "PatientName like"
            myQuery = myQuery & "'%" & txtpatientname.Text.Trim().Replace("'", "''") & "%' ORDER BY ID desc"
            Ds = objsqlhelper.funselectstatement(myQuery, "table1")
            grdpatientdetails.DataSource = Ds.Tables(0)
            grdpatientdetails.Columns(0).HeaderText = "PatientID"
            grdpatientdetails.Columns(1).HeaderText = "PatientName"
            grdpatientdetails.Columns(2).HeaderText = "ContactNo"
            grdpatientdetails.Columns(3).HeaderText = "RegDate"
            grdpatientdetails.Columns(4).HeaderText = "ReferenceID"
            grdpatientdetails.Columns(5).HeaderText = "FamilyID"
            grdpatientdetails.Columns(6).HeaderText = "FamilyName"
            grdpatientdetails.Columns(7).HeaderText = "Area"
            grdpatientdetails.Columns(8).HeaderText = "Address"
            grdpatientdetails.Columns(9).HeaderText = "LastVisit"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnok_Click( _
  ByVal sender As System.Object, _
  ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' The event args stand in for sender; PictureBox1_Click reads neither argument.
            PictureBox1_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncancel_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            ' Reports the cancel to OPD through OPD.CancelFlag and makes btndelete visible again
            ' before closing.
            OPD.CancelFlag = True
            btndelete.Visible = True
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' Rows.Count - 1 = 0 means exactly one row, and that row is then selected.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' Label6.Text is compared with a number, so the text is converted first. After a mode
            ' 0 or 1 pick it is "", the conversion throws, and the outer empty Catch ends the
            ' click with nothing done.
            If Label6.Text = 0 Then
                Try
                    ' CType needs the active MDI child to be an OPD. Any other child, or none,
                    ' throws here, and the message box below reports it.
                    CType(MDIMain.ActiveMdiChild, OPD).Timer1.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).timeroldpatient.Enabled = True
                    CType(MDIMain.ActiveMdiChild, OPD).clear()
                    CType(MDIMain.ActiveMdiChild, OPD).editable = True
                    Dim sqldatadapter As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    ' The grid holds only ten columns, so the whole row is read again using the id
                    ' in the grid's current row.
                    sqldatadapter = New SqlClient.SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                    sqldatadapter.SelectCommand.Parameters.AddWithValue("@id", Me.grdpatientdetails.Item("id", grdpatientdetails.CurrentRow.Index).Value.ToString())
                    ds.Clear()
                    sqldatadapter.Fill(ds)
                    ' Values are assigned through implicit conversion. A DBNull in any column
                    ' throws, the fields after it stay unfilled, and the Catch shows the message.
                    ' A missing row fails the same way at Rows(0).
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text = ds.Tables(0).Rows(0)("id")
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text = ds.Tables(0).Rows(0)("Patientname")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbOccupation.Text = ds.Tables(0).Rows(0)("Occupation")
                    CType(MDIMain.ActiveMdiChild, OPD).dtpregdt.Text = ds.Tables(0).Rows(0)("RegDate")
                    CType(MDIMain.ActiveMdiChild, OPD).txtage.Text = ds.Tables(0).Rows(0)("age")
                    CType(MDIMain.ActiveMdiChild, OPD).txtdays.Text = ds.Tables(0).Rows(0)("days")
                    CType(MDIMain.ActiveMdiChild, OPD).txtmonth.Text = ds.Tables(0).Rows(0)("month")
                    ' An empty BirthDate means none is stored. Otherwise the picker and check box
                    ' are set before ageautocalculate is called.
                    If Not ds.Tables(0).Rows(0)("BirthDate") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Text = ds.Tables(0).Rows(0)("BirthDate")
                        CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Checked
                        CType(MDIMain.ActiveMdiChild, OPD).ageautocalculate()
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Unchecked
                    End If
                    ' A failure in viewunpaid is ignored so the rest of the form still fills.
                    Try
                        CType(MDIMain.ActiveMdiChild, OPD).viewunpaid()
                    Catch ex As Exception

                    End Try
                    CType(MDIMain.ActiveMdiChild, OPD).getpicture()
                    CType(MDIMain.ActiveMdiChild, OPD).CMBGENDER.Text = ds.Tables(0).Rows(0)("Gender")
                    CType(MDIMain.ActiveMdiChild, OPD).txtrelation.Text = ds.Tables(0).Rows(0)("Relation")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRation.Text = ds.Tables(0).Rows(0)("ration")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxAadhar.Text = ds.Tables(0).Rows(0)("aadhar")
                    ' With a family id, the family name comes from FamilyMast's Name for that id;
                    ' without one, both values come from the view row. Either way clearadd empties
                    ' the address, contact and habit fields, which are filled again further down.
                    If Not ds.Tables(0).Rows(0)("Familyid") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid")
                        Dim sqldatadapter11 As New SqlClient.SqlDataAdapter
                        Dim ds11 As New DataSet
                        sqldatadapter11 = New SqlClient.SqlDataAdapter("Select * from FamilyMast where id=@id", objsqlhelper.con)
                        sqldatadapter11.SelectCommand.Parameters.AddWithValue("@id", CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text)
                        ds11.Clear()
                        sqldatadapter11.Fill(ds11)
                        clearadd()
                        ' A family id that has no FamilyMast row throws at Rows(0), which stops
                        ' the fill.
                        CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = ds11.Tables(0).Rows(0)("Name")
                    Else
                        clearadd()
                        CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid")
                        CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = ds.Tables(0).Rows(0)("Familyname")
                    End If

                    CType(MDIMain.ActiveMdiChild, OPD).cmbbloodgroup.Text = ds.Tables(0).Rows(0)("Bloodgroup")

                    CType(MDIMain.ActiveMdiChild, OPD).txtallergyother.Text = ds.Tables(0).Rows(0)("allergy")
                    CType(MDIMain.ActiveMdiChild, OPD).txtallergy.Text = ds.Tables(0).Rows(0)("allergym")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby.Text = ds.Tables(0).Rows(0)("Refby")
                    ' Built from the same two allergy columns as the boxes above, drug allergy
                    ' first.
                    CType(MDIMain.ActiveMdiChild, OPD).labelallergy.Text = "Allergy Drug : " & ds.Tables(0).Rows(0)("allergym") & " Allergy Other : " & ds.Tables(0).Rows(0)("allergy")
                    CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = ds.Tables(0).Rows(0)("Address")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = ds.Tables(0).Rows(0)("CityTownVillage")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbstate.Text = ds.Tables(0).Rows(0)("state")
                    CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = ds.Tables(0).Rows(0)("Contactno")
                    CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = ds.Tables(0).Rows(0)("Area")
                    CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = ds.Tables(0).Rows(0)("Pin")
                    CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = ds.Tables(0).Rows(0)("Country")
                    CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = ds.Tables(0).Rows(0)("Email")

                    CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = ds.Tables(0).Rows(0)("smoke")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = ds.Tables(0).Rows(0)("alcohol")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = ds.Tables(0).Rows(0)("drugabuse")
                    ' The new visit number is one past the highest visitDetails id in the whole
                    ' table, so 517 gives 518.
                    Dim maxvisitid = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(id) from visitDetails")
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text = maxvisitid + 1
                    CType(MDIMain.ActiveMdiChild, OPD).dtpvisitdt.Text = System.DateTime.Now.Date()
                    ' Highest visit id for this patient, used as the last visit.
                    Dim lastVisitId = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select max(id) from visitdetails where patientid='" & CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text & "'")

                    ' Short format: Mono's picker reads its Text only in its own format, and the stored visit date is a short date.
                    Dim LastvisitDate As New DateTimePicker With {.Format = DateTimePickerFormat.Short}
                    LastvisitDate.Text = objsqlhelper.getdata("select visitdate from visitdetails where id=" & lastVisitId, "visitdate", 0, 0)
                    ' The days between that visit and today are compared with the number read from
                    ' setting row 4. With 7 stored, a visit 5 days ago gives "Old" and a visit 10
                    ' days ago gives "New".
                    If DateDiff(DateInterval.Day, LastvisitDate.Value.Date, Now) <= CInt(objsqlhelper.getdata("Select language from setting where id=4", "language", 0, 0)) Then
                        CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = "Old"
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = "New"
                    End If

                    ' Shows one extra field per line in a single label.
                    CType(MDIMain.ActiveMdiChild, OPD).LabelOtherPatientData.Text = "Reference ID : " & ds.Tables(0).Rows(0)("referenceid") & vbNewLine & _
                                                                        "Contact2 : " & ds.Tables(0).Rows(0)("contact2") & vbNewLine & _
                                                                        "Marital Status : " & ds.Tables(0).Rows(0)("maritalstatus") & vbNewLine & _
                                                                        "Mothername : " & ds.Tables(0).Rows(0)("mothername") & vbNewLine & _
                                                                        "MRN : " & ds.Tables(0).Rows(0)("mrn") & vbNewLine & _
                                                                        "NIB No : " & ds.Tables(0).Rows(0)("nib") & vbNewLine & _
                                                                        "Emergency Name : " & ds.Tables(0).Rows(0)("emergencyname") & vbNewLine & _
                                                                        "Emergency Contact : " & ds.Tables(0).Rows(0)("emergencycontactno") & vbNewLine & _
                                                                        "Emergency Relation : " & ds.Tables(0).Rows(0)("emergencyrelation")


                    ' The new visit's own fields are cleared here; history, height, weight and BMI
                    ' are copied from the last visit further down.
                    CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtinvistigation.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtfindings.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtreceipttotal.Text = ""
                    ' The receipt data set is emptied and the receipt combos reloaded before the
                    ' payment type is set.
                    CType(MDIMain.ActiveMdiChild, OPD).myDS.Clear()
                    CType(MDIMain.ActiveMdiChild, OPD).Loadreceiptcomboset(False, False)
                    CType(MDIMain.ActiveMdiChild, OPD).paymenttype.Text = "Fullpayment"
                    ' Same query as lastVisitId above; each getdata below reads one column of that
                    ' visit.
                    Dim visitid = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select max(id) from visitdetails where patientid='" & CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text & "'")
                    CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = objsqlhelper.getdata("select VisitPastMedicalHistory from visitdetails where id=" & visitid, "VisitPastMedicalHistory", 0, 0)
                    CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = objsqlhelper.getdata("select height from visitdetails where id=" & visitid, "height", 0, 0)
                    CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = objsqlhelper.getdata("select weight from visitdetails where id=" & visitid, "weight", 0, 0)
                    CType(MDIMain.ActiveMdiChild, OPD).txtbmi.Text = objsqlhelper.getdata("select bmi from visitdetails where id=" & visitid, "bmi", 0, 0)
                    ' Remarks are carried over only when autoremarks is exactly "YES".
                    If CType(MDIMain.ActiveMdiChild, OPD).autoremarks = "YES" Then CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = objsqlhelper.getdata("select VisitRemarks from visitdetails where id=" & visitid, "VisitRemarks", 0, 0)
                    ' Emptied so that the opener has to set the mode again before the next pick.
                    Label6.Text = ""
                    VitalForm.clearall()
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf Label6.Text = 1 Then
                ' Fills PatientReg from a fresh read of the row, as mode 0 does, but with the
                ' registration fields and without the visit fields.
                Try
                    PatientReg.clear()
                    PatientReg.Timer1.Enabled = False
                    Dim sqldatadapter As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    sqldatadapter = New SqlClient.SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                    sqldatadapter.SelectCommand.Parameters.AddWithValue("@id", Me.grdpatientdetails.Item("id", grdpatientdetails.CurrentRow.Index).Value.ToString())
                    ds.Clear()
                    sqldatadapter.Fill(ds)
                    ' DataRow lookups ignore case, so "ID" finds the same column as "id".
                    PatientReg.txtpatientid.Text = ds.Tables(0).Rows(0)("ID")
                    PatientReg.txtpatientname.Text = ds.Tables(0).Rows(0)("Patientname")
                    PatientReg.dtpregdt.Text = ds.Tables(0).Rows(0)("RegDate")
                    PatientReg.txtage.Text = ds.Tables(0).Rows(0)("age")
                    PatientReg.txtdays.Text = ds.Tables(0).Rows(0)("days")
                    PatientReg.txtmonth.Text = ds.Tables(0).Rows(0)("month")
                    PatientReg.CMBGENDER.Text = ds.Tables(0).Rows(0)("Gender")
                    PatientReg.txtrelation.Text = ds.Tables(0).Rows(0)("Relation")
                    ' Same family-name choice as in mode 0, except that PatientReg's address
                    ' fields are not cleared first.
                    If Not ds.Tables(0).Rows(0)("Familyid") = "" Then
                        PatientReg.txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid")
                        Dim sqldatadapter11 As New SqlClient.SqlDataAdapter
                        Dim ds11 As New DataSet
                        sqldatadapter11 = New SqlClient.SqlDataAdapter("Select * from FamilyMast where id=@id", objsqlhelper.con)
                        sqldatadapter11.SelectCommand.Parameters.AddWithValue("@id", PatientReg.txtfamilyid.Text)
                        ds11.Clear()
                        sqldatadapter11.Fill(ds11)

                        PatientReg.cmbfamilyname.Text = ds11.Tables(0).Rows(0)("Name")
                    Else
                        PatientReg.txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid")
                        PatientReg.cmbfamilyname.Text = ds.Tables(0).Rows(0)("Familyname")

                    End If
                    PatientReg.cmbOccupation.Text = ds.Tables(0).Rows(0)("Occupation")
                    PatientReg.cmbbloodgroup.Text = ds.Tables(0).Rows(0)("Bloodgroup")

                    PatientReg.txtallergyother.Text = ds.Tables(0).Rows(0)("allergy")
                    PatientReg.txtallergy.Text = ds.Tables(0).Rows(0)("allergym")
                    PatientReg.cmbreferedby.Text = ds.Tables(0).Rows(0)("Refby")
                    PatientReg.getpicture()
                    PatientReg.cmbsmoke.Text = ds.Tables(0).Rows(0)("smoke")
                    PatientReg.cmbalcohol.Text = ds.Tables(0).Rows(0)("alcohol")
                    PatientReg.cmbtobacco.Text = ds.Tables(0).Rows(0)("drugabuse")
                    PatientReg.txtaddress.Text = ds.Tables(0).Rows(0)("Address")
                    PatientReg.cmbcitytownvillage.Text = ds.Tables(0).Rows(0)("CityTownVillage")
                    PatientReg.cmbstate.Text = ds.Tables(0).Rows(0)("state")
                    PatientReg.txtcontactno.Text = ds.Tables(0).Rows(0)("Contactno")
                    PatientReg.txtcontactno2.Text = ds.Tables(0).Rows(0)("contact2")
                    PatientReg.txtarea.Text = ds.Tables(0).Rows(0)("Area")
                    PatientReg.txtpin.Text = ds.Tables(0).Rows(0)("Pin")
                    PatientReg.txtcountry.Text = ds.Tables(0).Rows(0)("Country")
                    PatientReg.txtemail.Text = ds.Tables(0).Rows(0)("Email")
                    PatientReg.ComboBoxMarital.Text = ds.Tables(0).Rows(0)("maritalstatus")
                    PatientReg.TextBoxMotherName.Text = ds.Tables(0).Rows(0)("mothername")
                    PatientReg.TextBoxMRN.Text = ds.Tables(0).Rows(0)("mrn")
                    PatientReg.TextBoxEMRGName.Text = ds.Tables(0).Rows(0)("emergencyname")
                    PatientReg.TextBoxEMRGContactNo.Text = ds.Tables(0).Rows(0)("emergencycontactno")
                    PatientReg.TextBoxEMRGRelation.Text = ds.Tables(0).Rows(0)("emergencyrelation")
                    PatientReg.TextBoxCountryBirth.Text = ds.Tables(0).Rows(0)("countrybirth")
                    PatientReg.TextBoxReferenceNo.Text = ds.Tables(0).Rows(0)("referenceid")
                    PatientReg.TextBoxAadhar.Text = ds.Tables(0).Rows(0)("aadhar")
                    PatientReg.TextBoxRation.Text = ds.Tables(0).Rows(0)("ration")
                    PatientReg.TextBoxNIB.Text = ds.Tables(0).Rows(0)("nib")
                    ' chb decides whether the birth date picker is enabled and filled. With a
                    ' date, the check box is set before agecalucalation runs.
                    If ds.Tables(0).Rows(0)("BirthDate") = "" Then chb = False Else chb = True
                    If chb Then
                        PatientReg.dtpbirthdt.Enabled = True
                        PatientReg.dtpbirthdt.Text = ds.Tables(0).Rows(0)("BirthDate")
                        PatientReg.BIRTHDATECHK.CheckState = CheckState.Checked
                        PatientReg.agecalucalation()
                    Else
                        PatientReg.dtpbirthdt.Enabled = False
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
                ' These lines run after the Try, so the mode is emptied and the list closes even
                ' when the fill fails.
                Label6.Text = ""
                Me.Close()
            ElseIf Label6.Text = 2 Then
                ' Mode 2 copies only id and name and leaves the list open with Label6 unchanged,
                ' so the pick can be changed. Errors here are ignored.
                Try
                    ' Read through the row's cells: Mono's grid finds a column by name only in its own case.
                    PatientOPDReceipt.LabelPatientID.Text = Me.grdpatientdetails.CurrentRow.Cells("ID").Value.ToString
                    PatientOPDReceipt.LabelPatientName.Text = Me.grdpatientdetails.CurrentRow.Cells("Patientname").Value.ToString
                Catch ex As Exception

                End Try
            ElseIf Label6.Text = 3 Then
                Try
                    ' Mode 3 needs an opdreceipt as the active MDI child. The receipt number is
                    ' one past the highest in receiptdetails, so 2040 gives 2041, and the visit
                    ' number is 0. Any failure is ignored and the list stays open.
                    CType(MDIMain.ActiveMdiChild, opdreceipt).clear()
                    CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxReceiptNo.Text = CInt(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                    CType(MDIMain.ActiveMdiChild, opdreceipt).txtpatientid.Text = Me.grdpatientdetails.CurrentRow.Cells("ID").Value.ToString
                    CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxName.Text = Me.grdpatientdetails.CurrentRow.Cells("Patientname").Value.ToString
                    CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxVisitNo.Text = 0
                    Me.Close()
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub frmoldpatient_Activated( _
  ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' Focus returns to the patient id box each time the list becomes active.
            Me.txtpatientid.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmoldpatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.txtpatientid.Focus()
            ' Disposed on close, which releases its controls.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmoldpatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the list as Cancel does and restores btndelete, but it does not set
            ' OPD.CancelFlag.
            If e.KeyCode = Keys.Escape Then
                btndelete.Visible = True
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmoldpatient_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim rectform As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            Dim brush As Drawing.Brush
            ' Gradient from Beige to the colour whose ARGB integer is stored in setting row 2,
            ' read again on every repaint. If reading or converting that value fails, the Catch
            ' leaves the default background.
            brush = New Drawing2D.LinearGradientBrush(rectform, Color.Beige, _
                     Color.FromArgb(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rectform)
            brush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmoldpatient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' TextBoxReference is not emptied here, and loaddata does not read it.
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtfamilyname.Text = ""
            txtcontactno.Text = ""
            txtfamilyid.Text = ""
            loaddata()
            txtpatientid.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdpatientdetails_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdpatientdetails.CellContentDoubleClick
        Try
            ' Double-clicking a cell's content makes the same pick as OK.
            PictureBox1_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Empties the active OPD child's address, contact and habit fields; only the mode 0 pick calls
    ''' it. It returns no value, and errors, such as a non-OPD active child, are ignored.
    ''' </summary>
    Public Function clearadd()
        Try
            CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbstate.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = ""
        Catch ex As Exception

        End Try
    End Function
    Private Sub grdpatientdetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdpatientdetails.KeyDown
        Try
            ' Enter in the grid picks the current row through the OK handler.
            If e.KeyCode = Keys.Enter Then
                btnok_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndelete_Click( _
 ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles btndelete.Click
        Try

            Dim patientid As String
            ' The id is read from the current row before the question is asked. With no current
            ' row this throws, and the message is shown.
            patientid = Me.grdpatientdetails.CurrentRow.Cells("id").Value.ToString
            If MsgBox("Are you sure want to delete information of patient. This will delete all information of prescription, Receipt releated to this patient", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                ' The five deletes run as separate commands in this order. If one throws, the ones
                ' before it have already run, the rest are skipped, and the Catch shows the
                ' message.
                deletebypatient("delete from patientmast where ID=@patientid", patientid)
                deletebypatient("delete from  PrescriptionDetails where patientid=@patientid", patientid)
                deletebypatient("delete from  ReceiptDetails where patientid=@patientid", patientid)
                deletebypatient("delete from  visitdetails where patientid=@patientid", patientid)
                deletebypatient("delete from  vaccinedetails where patientid=@patientid", patientid)
                MsgBox("Patient Deleted successfully", MsgBoxStyle.Information, "Delete Patient")
                ' The id and name boxes are emptied and the search runs again, so the deleted
                ' patient leaves the list.
                txtpatientid.Text = ""
                txtpatientname.Text = ""

                procfindpatientdetails()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub deletebypatient(ByVal query As String, ByVal patientid As String)
        Using cmd As New SqlClient.SqlCommand(query, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@patientid", patientid)
            Dim wasclosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasclosed Then cmd.Connection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                If wasclosed Then cmd.Connection.Close()
            End Try
        End Using
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            ' Errors raised here, such as Rows(0) on an empty grid, are written to the file named
            ' by errorfile instead of being shown.
            procfindpatientdetails()
            grdpatientdetails.Rows(0).Selected = True
            grdpatientdetails.Focus()
        Catch ex As Exception
            objsqlhelper.SaveTextToFile(ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            ' Enter runs the partial search and F1 the exact-name search. Both then select the
            ' first row and focus the grid.
            If e.KeyCode = Keys.Enter Then
                procfindpatientdetails()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
            If e.KeyCode = Keys.F1 Then
                exactproceduredata()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtfamilyid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfamilyid.KeyDown
        Try
            ' Enter searches, as it does in the patient id box.
            If e.KeyCode = Keys.Enter Then
                procfindpatientdetails()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtfamilyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfamilyname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                procfindpatientdetails()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Try
            ' All five search boxes are emptied, but not TextBoxReference, and the general search
            ' then lists the 200 newest patients.
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtfamilyid.Text = ""
            txtfamilyname.Text = ""
            txtcontactno.Text = ""
            procfindpatientdetails()
            txtpatientname.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            PatientRegSMS.which = "reg"
            PatientRegSMS.ShowDialog()
        Catch ex As Exception

        End Try
        ' The list closes after the SMS window. Mono closes a modal form as soon as a button with a
        ' DialogResult is clicked, before its Click handler, which left the SMS window without the
        ' list's chosen patient; so the result is set here, once the window is done.
        DialogResult = DialogResult.Cancel
    End Sub


    Private Sub txtcontactno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcontactno.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                procfindpatientdetails()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonAddPatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddPatient.Click
        Try
            ' p1, s1 and pname are set before ShowDialog; pname passes the name typed here to the
            ' registration form.
            PatientReg.p1 = 0
            PatientReg.s1 = 1
            PatientReg.pname = txtpatientname.Text
            PatientReg.ShowDialog()
        Catch ex As Exception

        End Try
        ' As for SMS above: the list closes once the registration is done.
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub ButtonExactSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExactSearch.Click
        Try
            ' If the exact search leaves the grid empty, Rows(0) throws and the message is shown
            ' here.
            exactproceduredata()
            grdpatientdetails.Rows(0).Selected = True
            grdpatientdetails.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The patient name box comes first: when it has text, only rows whose name equals the trimmed
    ''' text are listed, so "Ravi" does not find "Ravi Kumar". Otherwise the reference box is
    ''' matched exactly. With both empty, no query is built and myQuery is still Nothing when it is
    ''' passed on.
    ''' </summary>
    Public Sub exactproceduredata()
        Try
            Dim sqldataadapterpatientid As New SqlClient.SqlDataAdapter
            Dim datatablepatientid As New DataSet
            Dim myTable As New DataGridTableStyle
            Dim myQuery As String
            Dim myCol As New DataGridTextBoxColumn
            If txtpatientname.Text <> "" Then
                myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
                myQuery = myQuery & " where PatientName="
                myQuery = myQuery & "'" & txtpatientname.Text.Trim().Replace("'", "''") & "' ORDER BY ID desc"
            ElseIf TextBoxReference.Text <> "" Then
                myQuery = "Select top 200 id,patientname,contactno,regdate,referenceid,familyid,familyname,area,address,lastvisit from View_SearchPatient1"
                myQuery = myQuery & " where referenceid="
                myQuery = myQuery & "'" & TextBoxReference.Text.Trim().Replace("'", "''") & "' ORDER BY ID desc"
            End If
            datatablepatientid = objsqlhelper.funselectstatement(myQuery, "table1")
            grdpatientdetails.DataSource = datatablepatientid.Tables(0)
            grdpatientdetails.Columns(0).HeaderText = "PatientID"
            grdpatientdetails.Columns(1).HeaderText = "PatientName"
            grdpatientdetails.Columns(2).HeaderText = "ContactNo"
            grdpatientdetails.Columns(3).HeaderText = "RegDate"
            grdpatientdetails.Columns(4).HeaderText = "ReferenceID"
            grdpatientdetails.Columns(5).HeaderText = "FamilyID"
            grdpatientdetails.Columns(6).HeaderText = "FamilyName"
            grdpatientdetails.Columns(7).HeaderText = "Area"
            grdpatientdetails.Columns(8).HeaderText = "Address"
            grdpatientdetails.Columns(9).HeaderText = "LastVisit"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBoxReference_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxReference.KeyDown
        Try
            ' Enter runs the exact search, which uses the reference only when the patient name box
            ' is empty.
            If e.KeyCode = Keys.Enter Then
                exactproceduredata()
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
