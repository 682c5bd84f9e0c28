' Maintains an existing OPD patient's record from the form. It builds the prescription grid from
' medicine master rows, writes the patient master, receipt lines and prescription lines back, and
' fills family address fields from a family id. updatepatient1 runs the save: it validates, then
' calls each update step in turn and combines their Boolean results into one success message. The
' methods share objsqlhelper.con, which some steps open and others expect to be open already. They
' also share class-level state: myDA and myDS, the sql string, and precount, which ADDMED and
' preremove_Click keep equal to the next prescription row index. Prescription and receipt lines
' are replaced by deleting the stored rows and inserting the grid's rows again.
Imports System.Data.SqlClient
Imports WinMessage.msg
Imports Microsoft.Office.Interop
Namespace gp
Partial Public Class OPD
    Inherits Form


    ''' <summary>
    ''' Adds the medicine named in cmbmedicinename as one new prescription row, copying its defaults
    ''' from medicinemast and computing a total quantity. It adds no row when checkmultiplemedicine
    ''' returns True, when the user declines a duplicate, or when no master row matches. Any error
    ''' is shown in a message box.
    ''' </summary>
    Public Function ADDMED()
        Try
            Dim i, f As Integer

            f = 0

            If checkmultiplemedicine(cmbmedicinename.Text) = True Then



            Else

                ' Every grid row with the same name asks the user again, and f is overwritten each
                ' time, so only the last answer counts. For example, with two matching rows,
                ' answering No and then Yes leaves f = 0, and the medicine is added.
                For i = 0 To dgvprescription.Rows.Count - 1
                    If cmbmedicinename.Text = dgvprescription.Rows(i).Cells("medicinename").Value Then
                        Dim result As MsgBoxResult = MsgBox("Medicine is already exist. Do you want to add this medicine again ?", MsgBoxStyle.YesNo, "OPD")
                        If result = MsgBoxResult.Yes Then
                            f = 0
                        Else
                            f = 1
                        End If
                    End If
                Next
                If f <> 1 Then
                    Dim cmd1 As New SqlCommand


                    ' This uses the class-level adapter and dataset. The "medicinemast" table is
                    ' cleared before Fill so that Rows(0) is this lookup's match and not a row
                    ' left from an earlier call. myDS must already contain a table of that name;
                    ' otherwise Clear throws and the outer Catch reports it.
                    myDA = New SqlDataAdapter("Select * from medicinemast where name=@name", objsqlhelper.con)
                    myDA.SelectCommand.Parameters.AddWithValue("@name", cmbmedicinename.Text)
                    myDS.Tables("medicinemast").Clear()
                    myDA.Fill(myDS.Tables("medicinemast"))

                    ' With no matching master row, nothing is added and precount is left
                    ' unchanged.
                    If myDS.Tables("medicinemast").Rows.Count - 1 >= 0 Then


                        ' All the following cells are written at index precount, so precount must
                        ' equal the index of the row that Rows.Add has just created.
                        ' preremove_Click decrements it on removal to keep the two in step.
                        dgvprescription.Rows.Add()

                        dgvprescription.Rows(precount).Cells("medicinename").Value = myDS.Tables("medicinemast").Rows(0)("name")
                        dgvprescription.Rows(precount).Cells("type").Value = myDS.Tables("medicinemast").Rows(0)("Medicinetype")
                        dgvprescription.Rows(precount).Cells("drug").Value = myDS.Tables("medicinemast").Rows(0)("drug")
                        dgvprescription.Rows(precount).Cells("dosage").Value = myDS.Tables("medicinemast").Rows(0)("dosage")
                        dgvprescription.Rows(precount).Cells("duration").Value = myDS.Tables("medicinemast").Rows(0)("duration")
                        dgvprescription.Rows(precount).Cells("dosageremarks").Value = conv_dosageremark(myDS.Tables("medicinemast").Rows(0)("Dosageremarks"))
                        dgvprescription.Rows(precount).Cells("Notes").Value = conv_notes(myDS.Tables("medicinemast").Rows(0)("Notes"))
                        dgvprescription.Rows(precount).Cells("IE").Value = myDS.Tables("medicinemast").Rows(0)("InternalExternal")

                        ' A row added here gets Id 0, while mid carries the ID of the medicinemast
                        ' row.
                        dgvprescription.Rows(precount).Cells("Id").Value = 0
                        dgvprescription.Rows(precount).Cells("mid").Value = myDS.Tables("medicinemast").Rows(0)("ID")


                        Dim dosageremark As String
                        ' The total is found by looking up the dosageremark row that matches the
                        ' dose, the type, and the remark in any of its four language columns. If
                        ' the lookup or a conversion fails, the row stays in the grid with
                        ' Duration "-" and total "0".
                        Try
                            dosageremark = dgvprescription.Rows(precount).Cells("dosageremarks").Value

                            ' Appending "" turns a DBNull field into an empty string. Doubling
                            ' single quotes keeps a value that contains an apostrophe inside its
                            ' quoted literal in the built query.
                            Dim dosagetext As String = Replace(myDS.Tables("medicinemast").Rows(0)("dosage") & "", "'", "''")
                            Dim typetext As String = Replace(myDS.Tables("medicinemast").Rows(0)("Medicinetype") & "", "'", "''")
                            Dim remarktext As String = Replace(dosageremark, "'", "''")

                            ' When isone comes back as the text "true", the total is 1. Otherwise
                            ' the total is value × duration; for example, value 3 with duration 5
                            ' gives a total of 15. CDbl or CInt throwing on a non-numeric result
                            ' sends control to the inner Catch.
                            If objsqlhelper.getdata("Select isone from dosageremark where DOSE='" & dosagetext & "' and type='" & typetext & "' and (english='" & remarktext & "' or hindi='" & remarktext & "' or gujarati='" & remarktext & "' or marathi='" & remarktext & "')", "isone", 0, 0) = "true" Then
                                dgvprescription.Rows(precount).Cells("total").Value = 1
                            Else
                                dgvprescription.Rows(precount).Cells("total").Value = CDbl(objsqlhelper.getdata("Select value from dosageremark where DOSE='" & dosagetext & "' and type='" & typetext & "' and (english='" & remarktext & "' or hindi='" & remarktext & "' or gujarati='" & remarktext & "' or marathi='" & remarktext & "')", "VALUE", 0, 0)) * CInt(myDS.Tables("medicinemast").Rows(0)("duration"))

                            End If

                        Catch ex As Exception
                            dgvprescription.Rows(precount).Cells("Duration").Value = "-"
                            dgvprescription.Rows(precount).Cells("total").Value = "0"
                        End Try

                        ' precount advances only after a row has actually been filled.
                        ' NotifyCurrentCellDirty(True) then flags the grid's current cell as
                        ' changed.
                        precount += 1
                        f = 0
                        dgvprescription.NotifyCurrentCellDirty(True)
                    End If

                End If
            End If
        Catch ex As Exception
            ' The function has no Return, so every path, including this one, returns Nothing.
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Removes the current prescription row, decrements precount so ADDMED's next row index stays
    ''' aligned, then recalculates through totalamount. With no current row, CurrentRow is Nothing,
    ''' the exception is swallowed, and precount is not changed.
    ''' </summary>
    Private Sub preremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preremove.Click
        Try
            Dim a As String
            a = dgvprescription.CurrentRow.Cells("id").Value
            dgvprescription.Rows.RemoveAt(dgvprescription.CurrentRow.Index)

            precount = precount - 1

            totalamount()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes every prescriptiondetails row for the visit number shown and then returns whatever
    ''' saveprescriptiondetails returns, so the stored prescription becomes the grid's contents. It
    ''' does not open the connection, so objsqlhelper.con must already be open. On an exception it
    ''' shows the message and returns the default False.
    ''' </summary>
    Public Function updateprescriptiondetails() As Boolean
        Try
            Dim cmd As New SqlCommand
            Dim sql As String
            sql = "delete from prescriptiondetails where visitid=@visitid"
            cmd = New SqlCommand(sql, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            cmd.ExecuteNonQuery()

            Return saveprescriptiondetails()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Overwrites every listed PatientMast column for the patient whose id is in txtpatientid.
    ''' Dates are sent as text in day-month-year order with hyphens.
    ''' </summary>
    Public Function updatepatientmast() As Boolean
        Dim dob As String

        Try
            ' dob stays Nothing while the birth-date picker is disabled. In that case If(dob, "")
            ' stores an empty string.
            If dtpbirthdt.Enabled = True Then
                dob = dtpbirthdt.Value.ToString("dd-MM-yyyy")
            End If

            ' sql is not declared locally here, so this assignment replaces the class-level string
            ' that other methods also use.
            sql = "UPDATE PatientMast SET PatientName = @PatientName , RegDate = @RegDate , BirthDate = @BirthDate, Age = @Age, Gender = @Gender, Relation = @Relation, Familyid = @Familyid , Familyname = @Familyname, BloodGroup = @BloodGroup, Allergy = @Allergy , RefBy = @RefBy , Address = @Address,CityTownVillage = @CityTownVillage , State = @State, ContactNo = @ContactNo, Area = @Area, Pin =@Pin, Country = @Country, Email = @Email, allergym = @allergym, month = @month, days = @days,Occupation=@Occupation, smoke=@smoke, alcohol=@alcohol,drugabuse=@drugabuse,aadhar=@aadhar,ration=@ration where id = @id"

            Dim cmd As New SqlCommand(sql, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@PatientName", txtpatientname.Text.Trim)
            cmd.Parameters.AddWithValue("@RegDate", dtpregdt.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("@BirthDate", If(dob, ""))
            cmd.Parameters.AddWithValue("@Age", txtage.Text)
            cmd.Parameters.AddWithValue("@Gender", CMBGENDER.Text.Trim)
            cmd.Parameters.AddWithValue("@Relation", txtrelation.Text)
            cmd.Parameters.AddWithValue("@Familyid", txtfamilyid.Text)
            cmd.Parameters.AddWithValue("@Familyname", cmbfamilyname.Text)
            cmd.Parameters.AddWithValue("@BloodGroup", cmbbloodgroup.Text)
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
            ' The drugabuse column takes cmbtobacco's text, the same pairing that savepatientmast
            ' uses.
            cmd.Parameters.AddWithValue("@drugabuse", cmbtobacco.Text)
            cmd.Parameters.AddWithValue("@aadhar", TextBoxAadhar.Text.Trim)
            cmd.Parameters.AddWithValue("@ration", TextBoxRation.Text.Trim)
            cmd.Parameters.AddWithValue("@id", txtpatientid.Text)
            ' The connection is opened only if it is closed, and it is left open for the save
            ' steps that follow.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            cmd.ExecuteNonQuery()
            ' The function returns True only after the update has run. Any failure shows its
            ' message and returns the default False.
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    'Payment
    Public Function updatereceiptdetails() As Boolean
        ' tran is declared outside the Try so that the Catch can roll back a transaction begun
        ' inside it.
        Dim tran As SqlTransaction = Nothing
        Try
            Dim i As Integer
            i = 0
            ' With an empty receipt number, nothing is written and True is returned.
            If receiptno.Text <> "" Then
                Dim myDA As SqlDataAdapter
                myDA = New SqlDataAdapter()
                Dim myDS As DataSet
                myDS = New DataSet
                Dim doctorid As Integer
                ' An unknown doctor name makes Rows(0) throw here, before the delete. The function
                ' then shows the message, returns False and leaves the existing receipt lines in
                ' place.
                myDA = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                myDA.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                myDS.Clear()
                myDA.Fill(myDS)
                doctorid = myDS.Tables(0).Rows(0)("id")

                ' The receipt's lines are replaced as a whole, in one transaction, so a failed
                ' insert leaves the stored lines as they were. An empty grid deletes them all and
                ' still returns True.
                sql = " delete from ReceiptDetails where receiptno=@receiptno"
                Dim cmd1 As New SqlCommand(sql, objsqlhelper.con)
                cmd1.Parameters.AddWithValue("@receiptno", receiptno.Text)
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' With a local transaction pending on the connection, SqlClient requires each
                ' command run on it to carry that transaction. For that reason cmd1 gets it
                ' assigned, and each insert gets it through its constructor.
                tran = objsqlhelper.con.BeginTransaction()
                cmd1.Transaction = tran
                cmd1.ExecuteNonQuery()
                ' Each grid row becomes one ReceiptDetails line. Only Description and Amount vary
                ' between lines; totals, paid, unpaid, discount, date, doctor and mode are
                ' repeated on each line. Three grid rows therefore give three inserts with the
                ' same TotalAmount.
                If DataGridViewReceipt.Rows.Count > 0 Then
                    For i = 0 To DataGridViewReceipt.Rows.Count - 1

                        sql = "insert into ReceiptDetails(PatientID,visitid,receiptno,Description,Amount,TotalAmount,type,paid,unpaid,VisitDate,doctorid,discountpercent,discount,grossamount,paymentmode,remarks,username)values(@PatientID,@visitid,@receiptno,@Description,@Amount,@TotalAmount,@type,@paid,@unpaid,@VisitDate,@doctorid,@discountpercent,@discount,@grossamount,@paymentmode,@remarks,@username)"


                        Dim cmd As New SqlCommand
                        cmd = New SqlCommand(sql, objsqlhelper.con, tran)
                        cmd.Parameters.AddWithValue("@PatientID", txtpatientid.Text)
                        cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                        cmd.Parameters.AddWithValue("@receiptno", receiptno.Text)
                        ' Appending "" turns a null cell value into an empty description.
                        cmd.Parameters.AddWithValue("@Description", DataGridViewReceipt.Rows(i).Cells("description").Value & "")
                        cmd.Parameters.AddWithValue("@Amount", DataGridViewReceipt.Rows(i).Cells("amount").Value)
                        cmd.Parameters.AddWithValue("@TotalAmount", TextBoxTotalAmount.Text)
                        cmd.Parameters.AddWithValue("@type", paymenttype.Text)
                        cmd.Parameters.AddWithValue("@paid", txtpaid.Text)
                        cmd.Parameters.AddWithValue("@unpaid", txtunpaid.Text)
                        cmd.Parameters.AddWithValue("@VisitDate", dtpvisitdt.Value.ToString("dd-MM-yyyy"))
                        cmd.Parameters.AddWithValue("@doctorid", doctorid)
                        cmd.Parameters.AddWithValue("@discountpercent", TextBoxDiscountPercent.Text)
                        cmd.Parameters.AddWithValue("@discount", TextBoxDiscount.Text)
                        cmd.Parameters.AddWithValue("@grossamount", txtreceipttotalamt.Text)
                        cmd.Parameters.AddWithValue("@paymentmode", ComboBoxPaymentMode.Text)
                        cmd.Parameters.AddWithValue("@remarks", TextBoxPaymentRemarks.Text)
                        cmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                        cmd.ExecuteNonQuery()
                    Next
                End If
                tran.Commit()
            End If
            Return True
        Catch ex As Exception
            ' tran is still Nothing if the failure came before BeginTransaction, such as in the
            ' doctor lookup, so no rollback is attempted in that case.
            If tran IsNot Nothing Then tran.Rollback()
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Sub updatepatient()
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each save step has its own Try, so a failure in one step still lets the later steps run. The
    ''' success message is shown only when no step threw or returned False; a failing step shows
    ''' its own message.
    ''' </summary>
    Public Sub updatepatient1()
        Try
            ' When Validation returns False, no step runs and no message is shown here.
            If Validation() = True Then
                Dim saved As Boolean = True
                Try
                    ' Each step is called first, and its result is then combined with And, so
                    ' every step runs even after an earlier failure. For example,
                    ' updatepatientmast returning False followed by updatevisit returning True
                    ' still leaves saved False.
                    saved = updatepatientmast() And saved
                Catch ex As Exception
                    saved = False
                End Try

                Try
                    saved = updatevisit() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    saved = updatereceiptdetails() And saved
                Catch ex As Exception
                    saved = False
                End Try


                Try
                    saved = updateprescriptiondetails() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    saved = inpatientupdatedata() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    ' The result of saveinvest is not combined into saved; only an exception from
                    ' it marks the save as failed.
                    saveinvest()
                Catch ex As Exception
                    saved = False
                End Try

                Try
                    saved = savevitals() And saved
                Catch ex As Exception
                    saved = False
                End Try


                If saved Then MsgBox("Saved successfully", MsgBoxStyle.Information, "Save Patient")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True if any row of the named table has chkstring as the text of its itemname column,
    ''' and False for an empty table or no match. The loop scans all rows without stopping at the
    ''' first match. A missing table or column throws, and the Catch returns True, the same answer
    ''' as a match.
    ''' </summary>
    Function checkdataset(ByVal ds As DataSet, ByVal name As String, ByVal chkstring As String, ByVal itemname As String) As Boolean
        Dim i As Integer
        Dim newentry As Boolean = False

        Try

            For i = 0 To ds.Tables(name).Rows.Count - 1
                If chkstring = ds.Tables(name).Rows(i)(itemname).ToString Then
                    newentry = True
                Else

                End If
            Next

            Return newentry
        Catch ex As Exception
            Return True

        End Try


    End Function

    ''' <summary>
    ''' Only digits and control keys such as Backspace reach the box. Any other key is discarded by
    ''' setting Handled, and a message is shown.
    ''' </summary>
    Private Sub txtcontactno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress

        Try
            If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Shows the family master form, starts a new record on it, prefills the family name from this
    ''' form's combo, and sets whichfrm to "opd". Any error is ignored.
    ''' </summary>
    Private Sub ADDPBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDPBOX.Click
        Try
            frmfamilymaster.Show()

            frmfamilymaster.AddDocmastRec()
            frmfamilymaster.txtfamilyname.Text = cmbfamilyname.Text
            frmfamilymaster.whichfrm = "opd"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtfamilyid_Leave(sender As Object, e As EventArgs) Handles txtfamilyid.Leave

    End Sub

    ''' <summary>
    ''' Runs only while editable is False. It loads the family_view row for the entered id into the
    ''' address fields. If no row matches, or a column is DBNull, Rows(0) or the string assignment
    ''' throws. The Catch then blanks all eight fields, including any that were filled before the
    ''' failure.
    ''' </summary>
    Private Sub txtfamilyid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfamilyid.TextChanged
        Try
            If editable = False Then
                Dim familyDA As SqlDataAdapter
                familyDA = New SqlDataAdapter
                Dim familyDS As DataSet
                familyDS = New DataSet

                familyDA = New SqlDataAdapter("select * from family_view where id = @id", objsqlhelper.con)
                familyDA.SelectCommand.Parameters.AddWithValue("@id", txtfamilyid.Text)

                familyDS.Clear()
                familyDA.Fill(familyDS)
                cmbfamilyname.Text = familyDS.Tables(0).Rows(0)("name")
                txtaddress.Text = familyDS.Tables(0).Rows(0)("address")
                cmbcitytownvillage.Text = familyDS.Tables(0).Rows(0)("city")
                cmbstate.Text = familyDS.Tables(0).Rows(0)("state")
                txtcontactno.Text = familyDS.Tables(0).Rows(0)("contactno")
                txtarea.Text = familyDS.Tables(0).Rows(0)("area")
                txtpin.Text = familyDS.Tables(0).Rows(0)("pin")
                txtcountry.Text = familyDS.Tables(0).Rows(0)("country")

            End If

        Catch ex As Exception
            If editable = False Then

                cmbfamilyname.Text = ""
                txtaddress.Text = ""
                cmbcitytownvillage.Text = ""
                cmbstate.Text = ""
                txtcontactno.Text = ""
                txtarea.Text = ""
                txtpin.Text = ""
                txtcountry.Text = ""

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new PatientMast row from the form fields and fills contact2 and the columns after
    ''' ration with empty string literals. It returns True after the insert; on an error it shows
    ''' the message and returns the default False. It does not open the connection itself.
    ''' </summary>
    Function savepatientmast() As Boolean
        Dim dob As String

        Try

            ' As in updatepatientmast, a disabled birth-date picker leaves dob as Nothing, which
            ' is stored as an empty string.
            If dtpbirthdt.Enabled = True Then
                dob = dtpbirthdt.Value.ToString("dd-MM-yyyy")
            End If

            Dim cmd As New SqlCommand
            ' This local sql hides the class-level field, so the insert text does not replace the
            ' shared string.
            Dim sql As String
            sql = "INSERT INTO [PatientMast]([PatientName],[RegDate],[BirthDate],[Age],[Gender],[Relation],[Familyid],[Familyname],[BloodGroup],[Allergy],[RefBy],[Address],[CityTownVillage],[State],[ContactNo],[Area],[Pin],[Country],[Email],[allergym],[month],[days],[Occupation],[smoke],[alcohol],[drugabuse],[contact2],[aadhar],[ration],[maritalstatus],[mothername],[mrn],[emergencyname],[emergencycontactno],[emergencyrelation],[countrybirth],[referenceid],[nib])VALUES(@PatientName,@RegDate,@BirthDate,@Age,@Gender,@Relation,@Familyid,@Familyname,@BloodGroup,@Allergy,@RefBy,@Address,@CityTownVillage,@State,@ContactNo,@Area,@Pin,@Country,@Email,@allergym,@month,@days,@Occupation,@smoke,@alcohol,@drugabuse,'',@aadhar,@ration,'','','','','','','','','')"

            cmd = New SqlCommand(sql, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@PatientName", txtpatientname.Text.Trim)
            cmd.Parameters.AddWithValue("@RegDate", dtpregdt.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("@BirthDate", If(dob, ""))
            cmd.Parameters.AddWithValue("@Age", txtage.Text)
            cmd.Parameters.AddWithValue("@Gender", CMBGENDER.Text)
            cmd.Parameters.AddWithValue("@Relation", txtrelation.Text)
            cmd.Parameters.AddWithValue("@Familyid", txtfamilyid.Text)
            cmd.Parameters.AddWithValue("@Familyname", cmbfamilyname.Text)
            cmd.Parameters.AddWithValue("@BloodGroup", cmbbloodgroup.Text)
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
            cmd.Parameters.AddWithValue("@drugabuse", cmbtobacco.Text)
            cmd.Parameters.AddWithValue("@aadhar", TextBoxAadhar.Text)
            cmd.Parameters.AddWithValue("@ration", TextBoxRation.Text)
            cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Each tick refreshes the shown patient id, visit number and receipt number. The receipt
    ''' number is max(receiptno) + 1, so a maximum of 41 shows 42. On an empty table, max returns
    ''' NULL, CInt throws, and receiptno keeps its old text. All three assignments share one Try, so
    ''' a failure skips the ones after it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            txtpatientid.Text = Getid("select max(id) from patientmast")
            txtvisitno.Text = Getid("select max(id) from VisitDetails")
            receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the given form through openform and swallows any error. Setting the ByVal parameter to
    ''' Nothing clears only this method's copy of the reference, not the caller's.
    ''' </summary>
    Public Sub Menucick(ByVal objfrmhcildcall As Form)
        Try
            openform(objfrmhcildcall)
        Catch ex As Exception

        Finally
            objfrmhcildcall = Nothing
        End Try
    End Sub


End Class
End Namespace
