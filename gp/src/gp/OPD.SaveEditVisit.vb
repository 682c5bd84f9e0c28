' Handles the OPD form's toolbar actions and its prescription entry. Save checks permission and
' stops the form's timers. It refuses a follow-up date that falls on the chosen doctor's holiday,
' then calls updatepatient1 when the typed ID already exists in Patientmast, or SavePatient
' otherwise, and finally calls viewunpaid. updatevisit rewrites the VisitDetails row keyed by the
' visit number, or falls back to Savevisit when there is none. preadd_Click screens the medicine
' against the patient's allergies before ADDMED2 fills the entry fields from medicinemast, prices
' the quantity from the newest purchase record and adds a grid row; btnenter_Click adds a row from
' the fields exactly as they are typed.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

#Region "FUNCTIONS & PROCEDURE FOR OPD FORM"
    ''' <summary>
    ''' Runs only when the user named in MDIMain.lbluname has OPD save rights. The three timers are
    ''' switched off before any lookup, and nothing here switches them back on, even when the save
    ''' is refused or fails.
    ''' </summary>
    Private Sub pboxsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsave.Click

        Try
            Dim permission As Boolean
            permission = permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "OPD", "True", "True")
            If permission = True Then
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim ds As New DataSet
                Dim da As New SqlDataAdapter
                ' The lookup runs first, but its rows are only used after the validity and holiday
                ' checks, where they decide between update and insert.
                da = New SqlDataAdapter("select ID from Patientmast where ID=@ID", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@ID", txtpatientid.Text)
                ds.Clear()
                da.Fill(ds)
                Dim rec As Boolean
                ' When checkvalidity returns False, nothing is saved and the message in the Else
                ' branch is shown instead.
                rec = objsqlhelper.checkvalidity()
                If rec = True Then

                    Dim doctorid As String
                    ' The doctor ID is found by display name, with each apostrophe doubled so the
                    ' name stays inside the SQL literal; for example O'Neil is sent as O''Neil.
                    doctorid = objsqlhelper.getsingle("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'")

                    Dim holidayda As New SqlDataAdapter("select leavedate from holidaymaster where leavedate=@leavedate and doctorid=@doctorid", objsqlhelper.con)
                    holidayda.SelectCommand.Parameters.AddWithValue("@leavedate", dtpfollowupdt.Text)
                    holidayda.SelectCommand.Parameters.AddWithValue("@doctorid", doctorid)
                    Dim holidayds As New DataSet
                    holidayda.Fill(holidayds)
                    ' The query already filters on the date, but the returned leavedate must also
                    ' equal dtpfollowupdt.Text as a string. A stored value whose text form differs
                    ' from the picker's display format therefore does not count as a holiday.
                    Dim isholiday As Boolean = holidayds.Tables(0).Rows.Count > 0 AndAlso holidayds.Tables(0).Rows(0).Item("leavedate").ToString() = dtpfollowupdt.Text

                    ' The holiday rule only blocks the save when the follow-up picker is checked.
                    ' With it unchecked, a holiday date passes, and leaving here through Exit Sub
                    ' keeps the timers disabled.
                    If dtpfollowupdt.Checked = True And isholiday Then

                        MsgBox("There is a holiday on followup date. Please choose other date.")

                        Exit Sub

                    End If

                    ' A found row is compared with the typed ID; an unknown ID leaves no rows, so
                    ' a new patient is saved.
                    If ds.Tables(0).Rows.Count > 0 AndAlso ds.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then

                        updatepatient1()


                    Else


                        Call SavePatient()

                    End If

                    ' viewunpaid runs after either branch, because nothing returned by
                    ' updatepatient1 or SavePatient is examined.
                    viewunpaid()

                Else
                    MsgBox("You have excessed the limit of demo version, Please register the software to continue further")
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            ' Any exception from the lookups or the save appears only as its message text, and the
            ' timers stay off.
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Edit is refused when opdedit holds any row for the current user name, even if the user has
    ''' edit permission. Otherwise hi is set to "opd" on the search form and that form opens
    ''' modally.
    ''' </summary>
    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        Try
            Dim permission As Boolean
            permission = permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "OPD", "True", "True")
            If permission = True Then
                Dim ds As New DataSet
                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from opdedit where username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then
                    MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)


                Else
                    Frmserarchpatient.hi = "opd"
                    Frmserarchpatient.ShowDialog()
                    ' ShowDialog blocks, so this Focus call only runs after the search dialog has
                    ' already closed.
                    Frmserarchpatient.txtpatientid.Focus()

                    ' CancelFlag is read after the dialog closes. Only when it is False do Label20
                    ' and the delete button become enabled, and this handler and the old-patient
                    ' handler are the two places in this code that enable delete.
                    If Not CancelFlag Then
                        Label20.Enabled = True

                        pboxdelete.Enabled = True
                    End If

                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Delete only opens frmdelete modelessly with Show, so this handler returns before any
    ''' deletion takes place.
    ''' </summary>
    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Try
            Dim permission As Boolean
            permission = permissions.ChkUserPermissionDelete(MDIMain.lbluname.Text, "OPD", "True", "True")
            If permission = True Then
                frmdelete.Show()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pboxclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxclose.Click
        ' Yes brings back the MDI main window and closes this form; No just returns focus to it.
        If WinMessage.ClsWinMessage.ShowWinMessage("Are you Sure Want to Exit", "OPD", MessageBoxIcon.Asterisk, MessageBoxButtons.YesNo, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

            MDIMain.Show()
            Me.Close()
        Else
            Me.Focus()
        End If
    End Sub

    Private Sub pboxoldpatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxoldpatient.Click

        Try
            ' Before the modal old-patient dialog opens, its Label6 is reset to 0 and its delete
            ' button is hidden. The Focus call after it runs once the dialog has closed.
            frmoldpatient.Label6.Text = 0
            frmoldpatient.btndelete.Visible = False
            frmoldpatient.ShowDialog()
            frmoldpatient.txtpatientname.Focus()
        Catch ex As Exception

        End Try
        ' This check sits outside the Try, so it still runs when opening the dialog threw.
        If Not CancelFlag Then
            pboxdelete.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True after an existing visit is updated, or Savevisit's result when a new one is
    ''' inserted. Every error returns False.
    ''' </summary>
    Public Function updatevisit() As Boolean
        Try
            Dim doctorid As Integer
            Dim followupdate As String = ""
            Dim visitid As Integer = 0
            CHECKREQUIRE()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ' Rows(0) needs the doctor name to exist. With no match, an exception is raised, its
            ' message is shown by the Catch, and the function returns False.
            doctorid = ds.Tables(0).Rows(0).Item("id")
            Dim visitda As New SqlDataAdapter("select id from visitdetails where id=@id", objsqlhelper.con)
            ' The visit number text is sent as BigInt. Text that cannot convert makes Fill throw,
            ' which ends in the Catch and a False result.
            visitda.SelectCommand.Parameters.Add("@id", SqlDbType.BigInt).Value = txtvisitno.Text
            Dim visitds As New DataSet
            visitda.Fill(visitds)
            If visitds.Tables(0).Rows.Count > 0 Then
                visitid = visitds.Tables(0).Rows(0).Item("id")
            End If
            ' visitid stays 0 when no VisitDetails row has the typed number, so that case inserts
            ' through Savevisit; a found row whose id is 0 would take the same path.
            If visitid = 0 Then

                updatevisit = Savevisit()

            Else
                ' An unchecked follow-up box stores an empty string, which clears any earlier
                ' follow-up date on the row.
                If CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked Then
                    followupdate = dtpfollowupdt.Text
                Else
                    followupdate = ""
                End If

                sql = "update VisitDetails set [VisitDate]=@VisitDate,[Visit]=@Visit,[Patientid]=@Patientid,[Visitcomplaints]=@Visitcomplaints,[VisitPastMedicalHistory]=@VisitPastMedicalHistory,[VisitInvistigation]=@VisitInvistigation,[VisitFindings]=@VisitFindings,[VisitFianlDiagnosis]=@VisitFianlDiagnosis,[VisitRemarks]=@VisitRemarks,[Followupdt]=@Followupdt,[RefferedTo]=@RefferedTo,[Receipt]=@Receipt,[Height]=@Height,[Weight]=@Weight,[BMI]=@BMI,[Pressure]=@Pressure,[Plus]=@Plus,[Temp]=@Temp,[Resp]=@Resp,[Weist]=@Weist,[Hip]=@Hip,[visittime]=@visittime,[visitat]=@visitat,[proceduredetail]=@proceduredetail,[proceduretype]=@proceduretype,[spo2]=@spo2,[doctor]=@doctor,[doctorid]=@doctorid,[status]=@status,[rxamount]=@rxamount,[rxdiscount]=@rxdiscount,[rxtotal]=@rxtotal,[echo]=@echo,[inter]=@inter WHERE ID=@ID"
                Dim st As New SqlCommand
                st.CommandType = CommandType.Text
                st.Connection = objsqlhelper.con
                st.CommandText = sql
                ' VisitDate is written as dd-MM-yyyy text. Followupdt takes the follow-up picker's
                ' display text instead, so the two columns need not share a format.
                st.Parameters.Add("@VisitDate", SqlDbType.NVarChar).Value = Me.dtpvisitdt.Value.ToString("dd-MM-yyyy")
                st.Parameters.Add("@Visit", SqlDbType.NChar).Value = cmbvisit.Text
                st.Parameters.Add("@Patientid", SqlDbType.BigInt).Value = txtpatientid.Text
                st.Parameters.Add("@Visitcomplaints", SqlDbType.NVarChar).Value = txtcomplaints.Text
                st.Parameters.Add("@VisitPastMedicalHistory", SqlDbType.NVarChar).Value = txtpastmedicalhistory.Text
                st.Parameters.Add("@VisitInvistigation", SqlDbType.NVarChar).Value = txtinvistigation.Text
                st.Parameters.Add("@VisitFindings", SqlDbType.NVarChar).Value = txtfindings.Text
                st.Parameters.Add("@VisitFianlDiagnosis", SqlDbType.NVarChar).Value = txtfinaldiagnosis.Text
                st.Parameters.Add("@VisitRemarks", SqlDbType.NVarChar).Value = txtvisitremarks.Text
                st.Parameters.Add("@Followupdt", SqlDbType.NVarChar).Value = followupdate
                st.Parameters.Add("@RefferedTo", SqlDbType.NVarChar).Value = cmbreferedto.Text
                ' The numeric parameters (Receipt, BMI and the three Rx amounts) receive raw box
                ' text. A blank or non-numeric box makes ExecuteNonQuery throw, so the message is
                ' shown and False is returned.
                st.Parameters.Add("@Receipt", SqlDbType.Int).Value = txtreceipttotal.Text
                st.Parameters.Add("@Height", SqlDbType.NVarChar).Value = txtheight.Text
                st.Parameters.Add("@Weight", SqlDbType.NVarChar).Value = txtweight.Text
                st.Parameters.Add("@BMI", SqlDbType.Float).Value = txtbmi.Text
                st.Parameters.Add("@Pressure", SqlDbType.NVarChar).Value = txtpressure.Text
                st.Parameters.Add("@Plus", SqlDbType.NVarChar).Value = txtplus.Text
                st.Parameters.Add("@Temp", SqlDbType.NVarChar).Value = txttemprature.Text
                st.Parameters.Add("@Resp", SqlDbType.NVarChar).Value = txtresp.Text
                st.Parameters.Add("@Weist", SqlDbType.NVarChar).Value = txtweist.Text
                st.Parameters.Add("@Hip", SqlDbType.NVarChar).Value = txthip.Text
                st.Parameters.Add("@visittime", SqlDbType.NVarChar).Value = TextVisitTime.Text
                st.Parameters.Add("@visitat", SqlDbType.NVarChar).Value = cmbvisitat.Text
                st.Parameters.Add("@proceduredetail", SqlDbType.NVarChar).Value = txtprocedure.Text
                st.Parameters.Add("@proceduretype", SqlDbType.NVarChar).Value = cmbprocedurename.Text
                st.Parameters.Add("@spo2", SqlDbType.NVarChar).Value = txtspo2.Text
                st.Parameters.Add("@doctor", SqlDbType.NVarChar).Value = cmbdoctor.Text
                st.Parameters.Add("@doctorid", SqlDbType.Int).Value = doctorid
                st.Parameters.Add("@status", SqlDbType.NVarChar).Value = ComboBoxVisitStatus.Text
                st.Parameters.Add("@rxamount", SqlDbType.Float).Value = TextBoxRxAmount.Text
                st.Parameters.Add("@rxdiscount", SqlDbType.Float).Value = TextBoxRxDiscount.Text
                st.Parameters.Add("@rxtotal", SqlDbType.Float).Value = TextBoxRxTotal.Text
                st.Parameters.Add("@echo", SqlDbType.NVarChar).Value = TextBox2DEcho.Text
                st.Parameters.Add("@inter", SqlDbType.NVarChar).Value = TextBoxIntervProcedure.Text
                st.Parameters.Add("@ID", SqlDbType.BigInt).Value = txtvisitno.Text
                ' The shared connection is opened only if it is closed, and it is not closed again
                ' here.
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                st.ExecuteNonQuery()
                ' The row count from ExecuteNonQuery is not used; True follows any update that
                ' runs without an exception.
                updatevisit = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    Private Sub pboxprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxprint.Click

        Try
            ' The print menu is shown first and then moved and sized to fixed bounds: position
            ' 370,110, size 50 by 10.
            ContextMenuStrip1.Show()
            ContextMenuStrip1.SetBounds(370, 110, 50, 10)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lblprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblprint.Click

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached with AddHandler; when it
    ''' runs, it opens Complaints modally.
    ''' </summary>
    Private Sub txtcomplaints_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Complaints.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcomplaints_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Function filllist()
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet


    End Function

    ''' <summary>
    ''' Allergy screen: txtallergy is split on commas and the medicine's drug field on plus signs.
    ''' For allergies "Aspirin,Sulfa" and drug "Paracetamol+Aspirin", the entry Aspirin matches the
    ''' part Aspirin and prompts once, while Sulfa matches nothing. The comparisons are
    ''' case-sensitive and keep spaces, so "Aspirin, Sulfa" yields " Sulfa".
    ''' </summary>
    Private Sub preadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preadd.Click
        Try

            getdosageremarks()
            getnotes()
            Dim check As Integer = 0
            Dim allergic As String
            Dim alldrug As String

            allergic = txtallergy.Text
            alldrug = objsqlhelper.getdata("SELECT drug from medicinemast where name='" + cmbmedicinename.Text.Replace("'", "''") + "'", "drug", 0, 0)

            Dim test As String() = allergic.Split(","c)
            Dim test1 As String() = alldrug.Split("+"c)
            ' An empty medicine name adds nothing and shows no message.
            If cmbmedicinename.Text = "" Then
            Else
                For x As Integer = 0 To test.Length - 1
                    If test(x).ToString <> "" Then
                        For y As Integer = 0 To test1.Length - 1
                            ' An entry matches when it equals the whole drug field, or when it
                            ' contains one non-empty drug part; the test runs that way round only,
                            ' so the allergy text containing the part is what counts.
                            If test(x).ToString = objsqlhelper.getdata("SELECT drug from medicinemast where name='" + cmbmedicinename.Text.Replace("'", "''") + "'", "drug", 0, 0) Or (test1(y).ToString <> "" AndAlso test(x).ToString.Contains(test1(y).ToString)) Then
                                ' An entry of exactly "None" matches without a prompt, but it
                                ' still ends the inner loop.
                                If test(x).ToString <> "None" Then
                                    Dim result As Boolean
                                    result = (MsgBox("PATIENT HAD ALLERGY AGAINST " + test(x).ToString + " DO YOU WANT TO ADD MEDICINE", MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
                                    If result = False Then
                                        ' Any declined allergy prompt keeps the medicine from
                                        ' being added.
                                        check = 1
                                    End If
                                End If

                                ' Exit For leaves only the drug-part loop, so each allergy entry
                                ' prompts at most once and later entries are still checked.
                                Exit For
                            End If

                        Next

                    End If
                Next
                ' check stays 0 unless the user answered No at least once; only then is ADDMED2
                ' skipped.
                If check <> 1 Then
                    ADDMED2()
                End If
            End If

        Catch ex As Exception

        End Try


    End Sub

    Sub ADDMED2()
        Try
            Dim totalprofit As Double
            Dim first As Integer = 0
            Dim boo As Integer = 0
            ' When checkmultiplemedicine returns True, nothing is added and no message is shown
            ' here.
            If checkmultiplemedicine(cmbmedicinename.Text) = True Then
            Else
                If boo <> 1 Then
                    Dim st As New SqlCommand
                    ' The form-level myDS table medicinemast is cleared before the fill, so
                    ' Rows(0) is this medicine. The entry fields are then overwritten from that
                    ' row, which replaces the typed name with the stored one.
                    myDA = New SqlDataAdapter("Select * from medicinemast where name='" & cmbmedicinename.Text.Replace("'", "''") & "'", objsqlhelper.con)
                    myDS.Tables("medicinemast").Clear()
                    myDA.Fill(myDS.Tables("medicinemast"))
                    If myDS.Tables("medicinemast").Rows.Count - 1 >= 0 Then
                        cmbmedicinename.Text = myDS.Tables("medicinemast").Rows(0).Item("name")
                        Cmbpresctype.Text = myDS.Tables("medicinemast").Rows(0).Item("Medicinetype")
                        labelpresdrug.Text = myDS.Tables("medicinemast").Rows(0).Item("drug")
                        cmbcurrentdose.Text = myDS.Tables("medicinemast").Rows(0).Item("dosage")
                        txtcurrentday.Text = myDS.Tables("medicinemast").Rows(0).Item("duration")
                        cmbcurrentdosageremark.Text = conv_dosageremark(myDS.Tables("medicinemast").Rows(0).Item("Dosageremarks"))
                        cmbpresnotes.Text = conv_notes(myDS.Tables("medicinemast").Rows(0).Item("Notes"))
                        LabelpresIE.Text = myDS.Tables("medicinemast").Rows(0).Item("InternalExternal")
                        labelpresmid.Text = myDS.Tables("medicinemast").Rows(0).Item("ID")

                        Try
                            Dim dosageremark As String
                            dosageremark = cmbcurrentdosageremark.Text.Replace("'", "''")
                            ' Quantity: if getdata returns "true" for isone on the matching
                            ' dosageremark row, the total is 1. Otherwise it is that row's value
                            ' times the days, e.g. value 3 for 5 days gives 15. The remark is
                            ' matched against any of four language columns, and a failed lookup
                            ' leaves txttotalmenual unchanged.
                            If objsqlhelper.getdata("Select isone from dosageremark where DOSE='" & cmbcurrentdose.Text.Replace("'", "''") & "' and type='" & Cmbpresctype.Text.Replace("'", "''") & "' and (english='" & dosageremark & "' or hindi='" & dosageremark & "' or gujarati='" & dosageremark & "' or marathi='" & dosageremark & "')", "isone", 0, 0) = "true" Then
                                txttotalmenual.Text = 1
                            Else

                                txttotalmenual.Text = Val(objsqlhelper.getdata("Select value from dosageremark where DOSE='" & cmbcurrentdose.Text.Replace("'", "''") & "' and type='" & Cmbpresctype.Text.Replace("'", "''") & "' and (english='" & dosageremark & "' or hindi='" & dosageremark & "' or gujarati='" & dosageremark & "' or marathi='" & dosageremark & "')", "VALUE", 0, 0)) * Val(txtcurrentday.Text)

                            End If

                        Catch ex As Exception

                        End Try


                        Dim MRP As Double
                        Dim RATE As Double
                        Dim profit As Double
                        Try
                            Dim da As New SqlDataAdapter
                            Dim ds As New DataSet
                            ' Prices come from the purchase with the highest medpurchaseid for
                            ' this name and type. MRP and rate are each multiplied by the
                            ' quantity, e.g. MRP 12.5 and rate 10 at quantity 15 give 187.5 and
                            ' 150, with profit 37.5.
                            da = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename='" & Replace(myDS.Tables("medicinemast").Rows(0).Item("name") & "", "'", "''") & "' and type='" & Replace(myDS.Tables("medicinemast").Rows(0).Item("Medicinetype") & "", "'", "''") & "'", objsqlhelper.con)
                            ds.Clear()
                            da.Fill(ds)
                            Dim purchaseid As Integer
                            ' With no purchase row, max returns NULL and this cast throws, so MRP,
                            ' RATE and profit stay 0. A non-numeric quantity instead leaves the
                            ' unit MRP and rate in place, with profit 0.
                            purchaseid = ds.Tables(0).Rows(0).Item("medpurchaseid")
                            da = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & purchaseid, objsqlhelper.con)
                            ds.Clear()
                            da.Fill(ds)
                            MRP = ds.Tables(0).Rows(0).Item("medmrp")
                            RATE = ds.Tables(0).Rows(0).Item("purchaserate")
                            MRP = MRP * CDbl(txttotalmenual.Text)
                            RATE = RATE * CDbl(txttotalmenual.Text)
                            profit = MRP - RATE
                            ds.Dispose()
                            da.Dispose()

                        Catch ex As Exception

                        End Try
                        ' precount goes up whether or not pp lets the row be added.
                        precount = precount + 1
                        boo = 0
                        If pp = 0 Then
                            ' Grid columns in order: name, type, drug, dose, days, quantity,
                            ' remark, notes, MRP, rate, profit rounded to 2 places, the
                            ' InternalExternal value, a 0, the medicine ID and the Rx type. The
                            ' entry fields are cleared only on this path.
                            dgvprescription.Rows.Add(cmbmedicinename.Text, Cmbpresctype.Text, labelpresdrug.Text, cmbcurrentdose.Text, txtcurrentday.Text, txttotalmenual.Text, cmbcurrentdosageremark.Text, cmbpresnotes.Text, MRP, RATE, Math.Round(profit, 2), LabelpresIE.Text, 0, labelpresmid.Text, TextBoxRxType.Text)
                            cmbmedicinename.Text = ""
                            Cmbpresctype.Text = ""
                            labelpresdrug.Text = ""
                            cmbcurrentdose.Text = ""
                            txtcurrentday.Text = ""
                            txttotalmenual.Text = ""
                            cmbcurrentdosageremark.Text = ""
                            cmbpresnotes.Text = ""
                            LabelpresIE.Text = ""
                            labelpresmid.Text = ""
                            cmbmedicinename.Focus()
                        End If
                        ' totalamount runs after the fields are cleared, whether or not a row was
                        ' added.
                        totalamount()
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike preadd, this path runs no allergy screen and no medicinemast lookup. The row is built
    ''' from the entry fields as they stand, and those fields are not cleared afterwards, so another
    ''' click adds the same row again.
    ''' </summary>
    Private Sub btnenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnenter.Click
        Try
            If cmbmedicinename.Text = "" Then
                MsgBox("please select medicine")
            Else
                Dim totalprofit As Double
                Dim MRP As Double
                Dim RATE As Double
                Dim profit As Double
                Try
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet

                    ' Pricing uses the typed name and type. When either does not match a purchase
                    ' record, the swallowed error leaves MRP, RATE and profit at 0 in the added
                    ' row.
                    da = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename='" & cmbmedicinename.Text.Replace("'", "''") & "' and type='" & Cmbpresctype.Text.Replace("'", "''") & "'", objsqlhelper.con)
                    ds.Clear()
                    da.Fill(ds)
                    Dim purchaseid As Integer
                    purchaseid = ds.Tables(0).Rows(0).Item("medpurchaseid")
                    da = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & purchaseid, objsqlhelper.con)
                    ds.Clear()
                    da.Fill(ds)
                    MRP = ds.Tables(0).Rows(0).Item("medmrp")
                    RATE = ds.Tables(0).Rows(0).Item("purchaserate")
                    MRP = MRP * CDbl(txttotalmenual.Text)
                    RATE = RATE * CDbl(txttotalmenual.Text)
                    profit = MRP - RATE
                    ds.Dispose()
                    da.Dispose()
                Catch ex As Exception

                End Try

                dgvprescription.Rows.Add(cmbmedicinename.Text, Cmbpresctype.Text, labelpresdrug.Text, cmbcurrentdose.Text, txtcurrentday.Text, txttotalmenual.Text, cmbcurrentdosageremark.Text, cmbpresnotes.Text, MRP, RATE, Math.Round(profit, 2), LabelpresIE.Text, 0, labelpresmid.Text, TextBoxRxType.Text)
                totalamount()

                cmbmedicinename.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


#End Region


End Class
End Namespace
