' Handles the OPD form's dictation, patient lookup by ID, dosage-remark lists and per-row
' prescription totals. A recognized phrase is appended to whichever visit textbox has focus; on
' the medicine combo the word "OK" runs an allergy check before adding the medicine. Pressing
' Enter in txtpid2 fills the patient fields from patientmast and carries over the past history and
' remarks of the patient's latest visit. Several handlers read and write the active MDI child cast
' to OPD rather than Me. GetScalarText is the shared lookup helper: values bind in order to @p0,
' @p1 and so on, and it returns the first cell as text, or "" when there is no row.
Imports System.Windows.Forms
Imports SpeechLib
Imports gp.vellenix.Data
Namespace gp
Partial Public Class OPD
    Inherits Form


    ''' <summary>
    ''' Takes one speech recognition result and routes its text by focus. The checks run in a fixed
    ''' order and only the first focused control is used. When no listed control has focus, the
    ''' phrase is dropped.
    ''' </summary>
    Private Sub OnReco(ByVal StreamNumber As Integer, ByVal StreamPosition As Object, ByVal RecognitionType As SpeechLib.SpeechRecognitionType, ByVal Result As SpeechLib.ISpeechRecoResult)
        ' Element 0 with count -1 asks for the text of every element of the phrase, with
        ' replacements applied.
        Dim s As [String] = Result.PhraseInfo.GetText(0, -1, True)
        Try
            ' Each append puts a space first, so dictating into an empty box leaves a leading
            ' space.
            If txtcomplaints.Focused = True Then
                txtcomplaints.Text = txtcomplaints.Text & " " & s
            ElseIf txtpastmedicalhistory.Focused = True Then
                txtpastmedicalhistory.Text = txtpastmedicalhistory.Text & " " & s
            ElseIf txtinvistigation.Focused = True Then
                txtinvistigation.Text = txtinvistigation.Text & " " & s
            ElseIf txtfindings.Focused = True Then
                txtfindings.Text = txtfindings.Text & " " & s
            ElseIf txtfinaldiagnosis.Focused = True Then
                txtfinaldiagnosis.Text = txtfinaldiagnosis.Text & " " & s
            ElseIf txtvisitremarks.Focused = True Then
                txtvisitremarks.Text = txtvisitremarks.Text & " " & s
            ElseIf txtprocedure.Focused = True Then
                txtprocedure.Text = txtprocedure.Text & " " & s
            Else
                ' On the medicine combo, "OK" is a command and is not inserted as text. Any other
                ' phrase replaces the combo's text (below).
                If cmbmedicinename.Focused = True And s = "OK" Then

                    Dim allergen As [String]
                    Dim found As Integer
                    getdosageremarks()
                    found = 0
                    allergen = Me.txtallergy.Text
                    ' This is the drug composition of the named medicine. It is "" when no
                    ' medicinemast row matches, and "".Split then gives one empty part, which the
                    ' check below skips.
                    Dim medicine As [String] = GetScalarText("SELECT drug from medicinemast where name=@p0", cmbmedicinename.Text)
                    ' Despite the names, medicineinfo holds the patient's comma-separated allergy
                    ' entries and allergeninfo holds the '+'-separated parts of the drug.
                    Dim medicineinfo As [String]() = allergen.Split(",")
                    Dim allergeninfo As [String]() = medicine.Split("+")

                    ' An empty medicine name adds nothing, although the lookups above have already
                    ' run.
                    If cmbmedicinename.Text <> "" Then

                        For i As Integer = 0 To medicineinfo.Length - 1

                            If medicineinfo(i).ToString() <> "" Then
                                For j As Integer = 0 To allergeninfo.Length - 1

                                    ' A match means the allergy entry equals the whole drug
                                    ' string, or it contains a non-empty drug part as a
                                    ' case-sensitive substring. Example: allergy "A,BC" and drug
                                    ' "C+D" give entries {"A","BC"} and parts {"C","D"}. "BC"
                                    ' contains "C", so the prompt appears for "BC".
                                    If medicineinfo(i).ToString() = GetScalarText("SELECT drug from medicinemast where name=@p0", cmbmedicinename.Text) Or (allergeninfo(j).ToString() <> "" AndAlso medicineinfo(i).ToString().Contains(allergeninfo(j).ToString())) Then

                                        ' Only a No answer sets found to 1. A Yes lets the loop go
                                        ' on, so a No on any entry blocks the add.
                                        If MsgBox("PATIENT HAD ALLERGY AGAINST " & medicineinfo(i).ToString() & " DO YOU WANT TO ADD MEDICINE", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                                            found = 1
                                        End If
                                        ' GoTo jumps to the label just before Next i, so it leaves
                                        ' only the inner loop. Later allergy entries are still
                                        ' checked, and any No answer keeps ADDMED from running.
                                        GoTo found

                                    End If
                                Next
                            End If
found:
                        Next
                        ' ADDMED also runs when the allergy text is empty, because the loop then
                        ' never prompts.
                        If found <> 1 Then
                            ADDMED()
                        End If
                    End If
                ElseIf cmbmedicinename.Focused = True Then
                    cmbmedicinename.Text = s
                End If
            End If
        Catch ex As Exception
            ' Any failure during routing, lookup or adding is shown as its message text.
            MessageBox.Show(ex.Message)
        End Try
        ' Runs after every recognition, including ones that failed or matched no control.
        Button6.Enabled = True
    End Sub

    Private Sub dtpfollowupdt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfollowupdt.TextChanged
        ' Weekday numbers Sunday as 1 by default, and WeekdayName is told the same first day, so a
        ' Sunday date shows "Sunday".
        lblfolday.Text = WeekdayName(Weekday(CDate(dtpfollowupdt.Text)), False, FirstDayOfWeek.Sunday)
    End Sub

    ''' <summary>
    ''' Only Enter triggers the lookup. The id is passed as a parameter, not concatenated.
    ''' </summary>
    Private Sub txtpid2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpid2.KeyDown
        Try
            If e.KeyValue = Keys.Enter Then
                Dim ds As New Data.DataSet()
                Dim da As New Data.SqlClient.SqlDataAdapter()
                da = New Data.SqlClient.SqlDataAdapter("select * from patientmast where id=@id", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@id", txtpid2.Text)
                ds.Clear()
                da.Fill(ds)
                ' clear() runs before the row count is checked, so an unknown id also blanks the
                ' form before the message.
                clear()
                If ds.Tables(0).Rows.Count > 0 Then
                    Timer1.Enabled = False
                    txtvisitno.Text = Getid("select max(id) from VisitDetails")
                    ' The next receipt number is the highest stored one plus one, e.g. 41 becomes
                    ' 42. With an empty receiptdetails table, max returns null, CInt fails, and
                    ' control lands in the Catch with the not-found message.
                    receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                    ' "H:mm" is a 24-hour time with no leading zero on the hour, e.g. 9:05 or
                    ' 14:30.
                    TextVisitTime.Text = My.Computer.Clock.LocalTime.ToString("H:mm")
                    txtpatientid.Text = txtpid2.Text
                    txtpatientname.Text = ds.Tables(0).Rows(0)("patientname").ToString
                    dtpregdt.Text = ds.Tables(0).Rows(0)("RegDate").ToString
                    txtage.Text = ds.Tables(0).Rows(0)("age")
                    txtdays.Text = ds.Tables(0).Rows(0)("days")
                    txtmonth.Text = ds.Tables(0).Rows(0)("month")
                    ' When a birth date is stored, the checkbox is ticked and the age is
                    ' recalculated from it. Otherwise the stored age, month and days fields stay
                    ' as loaded.
                    If ds.Tables(0).Rows(0)("BirthDate").ToString <> "" Then
                        dtpbirthdt.Text = ds.Tables(0).Rows(0)("BirthDate").ToString
                        BIRTHDATECHK.CheckState = CheckState.Checked
                        ageautocalculate()
                    Else
                        BIRTHDATECHK.CheckState = CheckState.Unchecked
                    End If
                    Me.viewunpaid()
                    getpicture()
                    CMBGENDER.Text = ds.Tables(0).Rows(0)("Gender").ToString
                    txtrelation.Text = ds.Tables(0).Rows(0)("Relation").ToString
                    ' A linked family id takes its name from FamilyMast. Without one, the
                    ' free-text Familyname column of the patient row is used.
                    If ds.Tables(0).Rows(0)("Familyid").ToString <> "" Then
                        txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid").ToString
                        Dim da1 As New Data.SqlClient.SqlDataAdapter()
                        Dim ds1 As New Data.DataSet()
                        da1 = New Data.SqlClient.SqlDataAdapter("Select * from FamilyMast where id=" & ds.Tables(0).Rows(0)("Familyid").ToString, objsqlhelper.con)
                        ds1.Clear()
                        da1.Fill(ds1)
                        ' The first FamilyMast row is read directly. A missing family row throws
                        ' and ends in the not-found message.
                        cmbfamilyname.Text = ds1.Tables(0).Rows(0)("Name")
                    Else
                        txtfamilyid.Text = ds.Tables(0).Rows(0)("Familyid").ToString
                        cmbfamilyname.Text = ds.Tables(0).Rows(0)("Familyname").ToString
                    End If
                    cmbbloodgroup.Text = ds.Tables(0).Rows(0)("BloodGroup").ToString
                    txtallergyother.Text = ds.Tables(0).Rows(0)("Allergy").ToString
                    txtallergy.Text = ds.Tables(0).Rows(0)("allergym").ToString
                    cmbreferedby.Text = ds.Tables(0).Rows(0)("RefBy").ToString
                    txtaddress.Text = ds.Tables(0).Rows(0)("Address").ToString
                    cmbcitytownvillage.Text = ds.Tables(0).Rows(0)("CityTownVillage").ToString
                    cmbstate.Text = ds.Tables(0).Rows(0)("State").ToString
                    txtcontactno.Text = ds.Tables(0).Rows(0)("ContactNo").ToString
                    txtarea.Text = ds.Tables(0).Rows(0)("Area").ToString
                    txtpin.Text = ds.Tables(0).Rows(0)("Pin").ToString
                    txtcountry.Text = ds.Tables(0).Rows(0)("Country").ToString
                    txtemail.Text = ds.Tables(0).Rows(0)("Email").ToString
                    cmbOccupation.Text = ds.Tables(0).Rows(0)("Occupation").ToString
                    cmbsmoke.Text = ds.Tables(0).Rows(0)("smoke").ToString
                    cmbalcohol.Text = ds.Tables(0).Rows(0)("alcohol").ToString
                    cmbtobacco.Text = ds.Tables(0).Rows(0)("drugabuse").ToString


                    ' The latest visit is the highest visitdetails id for the patient. The id is
                    ' read from the active MDI child, which was set to txtpid2 above when this
                    ' form is that child.
                    Dim visitid = GetScalarText("select max(id) from visitdetails where patientid=@p0", CType(MDIMain.ActiveMdiChild(), OPD).txtpatientid.Text)
                    ' Past history and remarks are copied from the latest visit into the new one
                    ' as starting text.
                    CType(MDIMain.ActiveMdiChild(), OPD).txtpastmedicalhistory.Text = objsqlhelper.getdata("select VisitPastMedicalHistory from visitdetails where id=" & visitid, "VisitPastMedicalHistory", 0, 0)
                    CType(MDIMain.ActiveMdiChild(), OPD).txtvisitremarks.Text = objsqlhelper.getdata("select VisitRemarks from visitdetails where id=" & visitid, "VisitRemarks", 0, 0)


                Else
                    MessageBox.Show("No record found of given ID")
                End If
            End If
        Catch ex As Exception
            ' Every failure in the lookup, including missing columns or conversion errors, shows
            ' the same not-found message.
            MessageBox.Show("No record found of given ID")
        End Try
    End Sub

    Private Sub PictureBoxApt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxApt.Click
        Try
            ' View Saved Appointment: the day's appointments of the user's doctor.
            opdappointmentlist.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the history summary as an MDI child filling the main window. The patient is passed
    ''' through its label, so a patient must be loaded first.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Try
            If txtpatientid.Text <> "" Then
                Dim obj As New historysummary
                obj.MdiParent = MDIMain
                obj.Dock = DockStyle.Fill
                obj.lblpatientid.Text = txtpatientid.Text
                obj.Show()
            Else
                MessageBox.Show("Please select patient")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' lbltotalcustom carries a manual total. txtdays_KeyDown writes it into a row's total and then
    ''' resets it to 0.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            lbltotalcustom.Text = txttotalmenual.Text
            rowdose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Enter, recomputes the total cell of every prescription row on the active OPD form. Any
    ''' failure stops the loop silently, leaving earlier rows already updated.
    ''' </summary>
    Private Sub txtdays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdays.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Dim strtext As String
                Try
                    If CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows.Count > 0 Then
                        For j = 0 To CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows.Count - 1
                            strtext = CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("dosageremarks").Value.ToString()
                            ' The dose is bound to @p0, the type to @p1 and the remark to @p2. The
                            ' remark may match any of the four language columns. Rows whose isone
                            ' reads exactly "true" get a fixed total.
                            If GetScalarText("Select isone from dosageremark where DOSE=@p0 and type=@p1 and (english=@p2 or hindi=@p2 or gujarati=@p2 or marathi=@p2)", CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("dosage").Value.ToString, CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("type").Value.ToString, strtext) = "true" Then
                                ' The label text is compared as a number, so "0" selects the
                                ' default total of 1 and non-numeric text throws into the inner
                                ' Catch.
                                If CType(MDIMain.ActiveMdiChild(), OPD).lbltotalcustom.Text = 0 Then
                                    CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("total").Value = "1"
                                ElseIf (CType(MDIMain.ActiveMdiChild(), OPD)).lbltotalcustom.Text <> 0 Then
                                    CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("total").Value = (CType(MDIMain.ActiveMdiChild(), OPD)).lbltotalcustom.Text
                                    ' A custom total is used once. It is written to the first row
                                    ' that reaches this point and then reset to 0, so later rows
                                    ' use their normal rule.
                                    CType(MDIMain.ActiveMdiChild(), OPD).lbltotalcustom.Text = 0
                                End If
                            Else
                                If CType(MDIMain.ActiveMdiChild(), OPD).lbltotalcustom.Text = 0 Then
                                    ' The total is VALUE times duration, both converted from text.
                                    ' Example: VALUE "3" and duration "5" give 15.
                                    Dim remarkvalue As String = GetScalarText("Select VALUE from dosageremark where DOSE=@p0 and type=@p1", CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("dosage").Value.ToString.Trim, CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("type").Value.ToString.Trim)
                                    ' A dose and type with no remark row leave this row's total as it is.
                                    If remarkvalue <> "" Then CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("total").Value = remarkvalue * CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("duration").Value.ToString.Trim
                                ElseIf CType(MDIMain.ActiveMdiChild(), OPD).lbltotalcustom.Text <> 0 Then
                                    CType(MDIMain.ActiveMdiChild(), OPD).dgvprescription.Rows(j).Cells("total").Value = (CType(MDIMain.ActiveMdiChild(), OPD)).lbltotalcustom.Text
                                    CType(MDIMain.ActiveMdiChild(), OPD).lbltotalcustom.Text = 0

                                End If
                            End If

                        Next j
                    Else
                        ' Shown when the active form's prescription grid has no rows.
                        MessageBox.Show("No medicine in prescription")
                    End If
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the remark combo with distinct remark texts in the language stored in setting and
    ''' switches to a matching font. The setting is re-read for each language. An unlisted language
    ''' leaves the combo cleared and empty. The function returns no value and discards errors.
    ''' </summary>
    Public Function filldosageremark2()
        Try
            Dim da As New Data.SqlClient.SqlDataAdapter()
            Dim ds As New Data.DataSet()

            Me.cmbcurrentdosageremark.Items.Clear()
            Me.cmbcurrentdosageremark.Text = ""

            Dim i As Integer

            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                da = Nothing
                da = New Data.SqlClient.SqlDataAdapter("select distinct gujarati from dosageremark ", objsqlhelper.con)


                ' Each block clears and refills the same DataSet, so only that language's rows are
                ' added.
                ds.Clear()
                da.Fill(ds)

                Me.cmbcurrentdosageremark.Font = New Font("Gujrati Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Dim str As String = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    Me.cmbcurrentdosageremark.Items.Add(ds.Tables(0).Rows(i).Item("gujarati"))

                Next i

            End If

            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                da = Nothing
                da = New Data.SqlClient.SqlDataAdapter("select distinct hindi from dosageremark", objsqlhelper.con)

                ds.Clear()
                da.Fill(ds)

                Me.cmbcurrentdosageremark.Font = New Font("Hindi Saral-4", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Dim str As String = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    Me.cmbcurrentdosageremark.Items.Add(ds.Tables(0).Rows(i).Item("hindi"))

                Next i
            End If

            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                da = Nothing
                da = New Data.SqlClient.SqlDataAdapter("select distinct english from dosageremark", objsqlhelper.con)

                ds.Clear()
                da.Fill(ds)
                Me.cmbcurrentdosageremark.Font = New Font("Times New Roman", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Dim str As String = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    Me.cmbcurrentdosageremark.Items.Add(ds.Tables(0).Rows(i).Item("english"))

                Next i
            End If

            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                da = Nothing
                da = New Data.SqlClient.SqlDataAdapter("select distinct marathi from dosageremark", objsqlhelper.con)

                ds.Clear()
                da.Fill(ds)

                Me.cmbcurrentdosageremark.Font = New Font("Marathi-Saras", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Dim str As String = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    Me.cmbcurrentdosageremark.Items.Add(ds.Tables(0).Rows(i).Item("marathi"))

                Next i
            End If

        Catch Ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Writes the day count into the Duration cell of the row whose index is held in dgrownumber. A
    ''' bad index is silently ignored.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            dgvprescription.Rows(dgrownumber).Cells("Duration").Value = txtcurrentday.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Updates both the dose and the remark of the selected row. Button9 below updates only the
    ''' remark.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            dgvprescription.Rows(dgrownumber).Cells("Dosage").Value = cmbcurrentdose.Text
            dgvprescription.Rows(dgrownumber).Cells("DosageRemarks").Value = cmbcurrentdosageremark.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            dgvprescription.Rows(dgrownumber).Cells("DosageRemarks").Value = cmbcurrentdosageremark.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Widens the drop-down list to fit its longest item and never narrows it, since it starts from
    ''' the current width. Example: width 120 and a longest item measuring 180.4 give 180.
    ''' </summary>
    Private Sub cmbcurrentdosageremark_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcurrentdosageremark.DropDown
        Dim senderComboBox As ComboBox = DirectCast(sender, ComboBox)
        Dim width As Integer = senderComboBox.DropDownWidth
        Dim g As Graphics = senderComboBox.CreateGraphics()
        Dim font As Font = senderComboBox.Font

        For Each s As String In CType(sender, ComboBox).Items
            Dim newWidth As Integer = CInt(g.MeasureString(s, font).Width)
            If width < newWidth Then
                width = newWidth
            End If
        Next
        ' The Graphics object from CreateGraphics is released once measuring is done.
        g.Dispose()
        senderComboBox.DropDownWidth = width
    End Sub

    ''' <summary>
    ''' Same width fitting as the remark combo, applied to the dose list.
    ''' </summary>
    Private Sub cmbcurrentdose_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcurrentdose.DropDown
        Dim senderComboBox As ComboBox = DirectCast(sender, ComboBox)
        Dim width As Integer = senderComboBox.DropDownWidth
        Dim g As Graphics = senderComboBox.CreateGraphics()
        Dim font As Font = senderComboBox.Font

        For Each s As String In CType(sender, ComboBox).Items
            Dim newWidth As Integer = CInt(g.MeasureString(s, font).Width)
            If width < newWidth Then
                width = newWidth
            End If
        Next
        g.Dispose()
        senderComboBox.DropDownWidth = width
    End Sub

    ''' <summary>
    ''' Typing and picking from the list both refresh the suggested remark and then the total. The
    ''' remark is refreshed first, before the total is calculated.
    ''' </summary>
    Private Sub cmbcurrentdose_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcurrentdose.KeyUp
        Try
            fillautodosageremark()
            autototalcalculation()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbcurrentdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcurrentdose.SelectedIndexChanged
        Try
            fillautodosageremark()
            autototalcalculation()
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetScalarText(ByVal query As String, ByVal ParamArray values() As Object) As String
        Dim da As New Data.SqlClient.SqlDataAdapter(query, objsqlhelper.con)
        For i As Integer = 0 To values.Length - 1
            da.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Dim ds As New Data.DataSet()
        da.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            Return ds.Tables(0).Rows(0)(0).ToString()
        End If
        Return ""
    End Function

End Class
End Namespace
