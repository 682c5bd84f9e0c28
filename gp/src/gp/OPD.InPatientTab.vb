' Handles the inpatient part of the OPD form: viewing or printing thermal receipts and
' prescriptions through frmprint, opening related forms, keeping operation and discharge text
' templates, and saving the inpatient record for the current visit. Each handler reads the patient
' id, visit number and other values straight from the form's controls, and most of them reach the
' database through the shared objsqlhelper.con connection with parameterized commands. The
' template save and delete handlers set the class field stati to 1 and clear it on empty input or
' a No answer. Their Finally block then refreshes the template combo box only when stati is still
' 1 and no exception was caught. inpatientupdatedata looks up the visit first and falls back to
' inpatientsavedata when no row exists, so callers can use it for both new and existing records.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens frmprint as an MDI child filling MDIMain, with the current patient id, visit number
    ''' and report key recthermal, then closes the context menu. Any error is swallowed, so a
    ''' failure simply shows nothing.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem1.Click
        Try
            Dim frm4 As New frmprint()
            frm4.MdiParent = MDIMain
            frm4.Dock = DockStyle.Fill
            frm4.Label1.Text = txtpatientid.Text
            frm4.visitid.Text = txtvisitno.Text
            frm4.reporttext.Text = "recthermal"
            frm4.language = "AFTER"
            frm4.Show()
            Me.ContextMenuStrip1.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the same recthermal report without showing a window. The form is filled exactly as in
    ''' the view handler, its report is built by calling CrystalReportViewer1_Load directly and sent
    ''' to the printer, and then the report and the form are released.
    ''' </summary>
    Private Sub PrintToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem16.Click
        Try
            Dim frm4 As New frmprint()
            frm4.MdiParent = MDIMain
            frm4.Dock = DockStyle.Fill
            frm4.Label1.Text = txtpatientid.Text
            frm4.visitid.Text = txtvisitno.Text
            frm4.reporttext.Text = "recthermal"
            frm4.language = "AFTER"
            ' Called by hand because the form is never shown, so its load-time report setup would
            ' not otherwise run. The event args are passed as both arguments.
            frm4.CrystalReportViewer1_Load(e, e)
            ' One copy, not collated; start and end page 0 print the full report.
            frm4.recthermalrpt.PrintToPrinter(1, False, 0, 0)
            ' The report is closed and the hidden form disposed, since the form was created only
            ' to build and print this report.
            frm4.recthermalrpt.Close()
            frm4.Dispose()

        Catch ex As Exception
            ' Unlike the view handlers, printing failures are shown to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the presthermal prescription report for the current visit. It needs the doctor's
    ''' numeric id, which is found by matching the doctor combo box text against doctmast.name.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem2.Click
        Try
            ' Runs first, ahead of the doctor lookup and the report form. If it throws, the empty
            ' catch below hides the error and no report opens.
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim doctorid As Integer
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            ' If no doctor has exactly this name, Rows(0) throws and the empty catch hides it, so
            ' the view silently does not open. With duplicate names, the first returned row is
            ' used.
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frm4 As New frmprint()
            frm4.MdiParent = MDIMain
            frm4.Dock = DockStyle.Fill
            frm4.Label1.Text = txtpatientid.Text
            ' The integer id is converted to text implicitly for the label.
            frm4.lbldoctorid.Text = doctorid
            frm4.visitid.Text = txtvisitno.Text
            frm4.reporttext.Text = "presthermal"
            frm4.Show()
            Me.ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Print counterpart of the prescription view. It uses the same doctor lookup and form setup,
    ''' then builds the prescthermal report and prints it without displaying frmprint.
    ''' </summary>
    Private Sub PrintToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem17.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim doctorid As Integer
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            ' With no matching doctor, Rows(0) throws, nothing is printed and the error is shown.
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frm4 As New frmprint()
            frm4.MdiParent = MDIMain
            frm4.Dock = DockStyle.Fill
            frm4.Label1.Text = txtpatientid.Text
            frm4.visitid.Text = txtvisitno.Text
            frm4.lbldoctorid.Text = doctorid
            frm4.reporttext.Text = "presthermal"
            ' Follows the label assignments, so the patient, visit and doctor values are already
            ' set on the form when the report is built.
            frm4.CrystalReportViewer1_Load(e, e)
            ' Same settings as the receipt: one copy, uncollated, whole report.
            frm4.prescthermal.PrintToPrinter(1, False, 0, 0)
            frm4.prescthermal.Close()
            frm4.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the SMS dialog only for a contact number of exactly 10 characters. An empty box and
    ''' any other length each get their own message.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Try
            If txtcontactno.Text <> "" Then
                ' Only the length is tested: a 10-character entry passes, while a 12-character
                ' one, for example with a country prefix, is refused.
                If Len(txtcontactno.Text) = 10 Then
                    ' which is set before ShowDialog, so the value is already in place when the
                    ' modal dialog runs.
                    PatientRegSMS.which = "opd"
                    PatientRegSMS.ShowDialog()
                Else
                    MessageBox.Show("Contact no of Mobile should be 10 digit")
                End If

            Else
                MessageBox.Show("Please enter contactno")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the full history view only when visitdetails holds at least one visit for this patient
    ''' id; otherwise it tells the user there is none.
    ''' </summary>
    Private Sub ButtonHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHistory.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' distinct collapses all of the patient's visits into one row, so the count is 0 or 1
            ' and only existence matters.
            da = New SqlDataAdapter("select distinct patientid from visitdetails where patientid=@patientid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Dim frm As New FormHistoryAll()
                frm.MdiParent = MDIMain
                frm.Dock = DockStyle.Fill
                ' The history form receives the patient id and name through its labels.
                frm.LabelPID.Text = txtpatientid.Text
                frm.Label8.Text = txtpatientname.Text
                frm.Show()
            Else
                MessageBox.Show("No history of patient")
            End If

            ' Not reached if Fill throws; the catch is empty, so nothing is shown in that case.
            ds.Dispose()
            da.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens patient registration as a modal dialog only if ChkUserPermission approves the
    ''' logged-in user, read from MDIMain.lbluname, for PatientRegistration. Otherwise the user is
    ''' told to contact the administrator.
    ''' </summary>
    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "PatientRegistration", "true") = True Then
                ' p1 and s1 are set to 0 and 1, and the current patient name is handed over,
                ' before the default PatientReg instance is shown.
                PatientReg.p1 = 0
                PatientReg.s1 = 1
                PatientReg.pname = txtpatientname.Text
                PatientReg.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens FormTodayOPD as a docked MDI child; a new instance is created on each click.
    ''' </summary>
    Private Sub ButtonStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStatus.Click
        Try
            Dim frm As New FormTodayOPD()
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the stored text of the chosen operation template into the operation details box.
    ''' </summary>
    Private Sub ButtonLoadOperationTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadOperationTemp.Click
        Try
            If ComboBoxoperationtemplate.Text <> "" Then

                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select templatedetails from OperationTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text)
                ds.Clear()
                da.Fill(ds)
                ' If the name matches no row, Rows(0) throws, the empty catch hides it and the
                ' details box keeps its old text. This lookup uses the untrimmed combo text.
                TextBoxOperationDetails.Text = ds.Tables(0).Rows(0).Item("templatedetails")

                da.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please select operation template name")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Creates the operation template when its trimmed name is new, or overwrites its details after
    ''' a Yes/No prompt when it exists. The result is reported from the Finally block.
    ''' </summary>
    Private Sub ButtonSaveOperationTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveOperationTemp.Click
        ' Holds any caught exception so the Finally block can choose between an error message and
        ' the success path.
        Dim ex As Exception = Nothing
        Try

            Dim msql As String
            Dim sqlcmd As SqlCommand
            ' stati is a class field used as the success flag: set to 1 here, reset to 0 on an
            ' empty name or a No answer, and read in Finally.
            stati = 1
            If ComboBoxoperationtemplate.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                sqlcmd = New SqlCommand
                ' The existence check, the update and the insert all use the trimmed name.
                da = New SqlDataAdapter("select templatename from OperationTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text.Trim)
                ds.Clear()
                da.Fill(ds)
                ' Example: typing 'Cataract ' looks up 'Cataract'. If it is found and the user
                ' answers Yes, the details are updated; if it is not found, a new row is inserted.
                If ds.Tables(0).Rows.Count > 0 Then

                    If MsgBox("Operation TemplateName is available. Do you want to update operationdetails?", MsgBoxStyle.YesNo, "Operation Template Master") = MsgBoxResult.Yes Then

                        msql = "update OperationTemplate set templatedetails=@templatedetails where templatename=@templatename"
                        sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                        ' The update trims the details and the insert does not.
                        sqlcmd.Parameters.AddWithValue("@templatedetails", TextBoxOperationDetails.Text.Trim)
                        sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text.Trim)
                        sqlcmd.ExecuteNonQuery()

                    Else
                        ' On a No answer nothing is written and Finally stays silent.
                        stati = 0
                    End If
                Else
                    msql = "insert into OperationTemplate (templatename,templatedetails) values(@templatename,@templatedetails)"
                    sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                    sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@templatedetails", TextBoxOperationDetails.Text)
                    sqlcmd.ExecuteNonQuery()
                End If
                da.Dispose()
                ds.Dispose()
            Else
                stati = 0
                MessageBox.Show("Please enter template name")
            End If


        Catch tex As Exception
            ex = tex
        Finally
            ' An exception takes precedence over stati. Only a run with no exception and stati
            ' still 1 reloads the combo box and confirms.
            If Not ex Is Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    ' Reloading refreshes the drop-down list so a newly inserted name appears.
                    LoadOperationTemplate()
                    MessageBox.Show("Saved Successfully")
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the chosen operation template after confirming it exists and the user answers Yes.
    ''' The untrimmed combo text is used for both the lookup and the delete.
    ''' </summary>
    Private Sub ButtonDeleteOperationTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteOperationTemp.Click
        Dim ex As Exception = Nothing
        Try
            Dim msql As String
            Dim sqlcmd As SqlCommand
            stati = 1
            If ComboBoxoperationtemplate.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                sqlcmd = New SqlCommand
                da = New SqlDataAdapter("select templatename from OperationTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text)
                ds.Clear()
                da.Fill(ds)

                ' This prompt appears only when the lookup found a row.
                If ds.Tables(0).Rows.Count = 0 Then
                    stati = 0
                    MessageBox.Show("Operation TemplateName is not available")
                ElseIf MsgBox("Operation TemplateName is available. Do you want to delete?", MsgBoxStyle.YesNo, "Operation Template Master") = MsgBoxResult.Yes Then

                    msql = "delete from OperationTemplate where templatename=@templatename"
                    sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                    sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxoperationtemplate.Text)
                    ' Removes every row with this name, not only the first one found.
                    sqlcmd.ExecuteNonQuery()

                Else
                    stati = 0
                End If
                da.Dispose()
                ds.Dispose()
            Else
                stati = 0
                MessageBox.Show("Please select template name")
            End If


        Catch tex As Exception
            ex = tex
        Finally
            If Not ex Is Nothing Then
                MessageBox.Show(ex.Message)
            Else
                ' The list is reloaded so the deleted name disappears, but only when the delete
                ' actually ran.
                If stati = 1 Then
                    LoadOperationTemplate()
                    MessageBox.Show("Deleted Successfully")
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills the operation template combo box with all template names in ascending order, replacing
    ''' its previous items. Errors are shown to the user.
    ''' </summary>
    Sub LoadOperationTemplate()

        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select templatename from OperationTemplate order by templatename asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ' Clearing first keeps names from repeating when this runs again after a save or
            ' delete.
            ComboBoxoperationtemplate.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxoperationtemplate.Items.Add(ds.Tables(0).Rows(i).Item("templatename"))
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as LoadOperationTemplate but for DischargeTemplate, except that errors are swallowed.
    ''' If the query fails, the list keeps whatever it had, because Clear comes after Fill.
    ''' </summary>
    Sub LoadDischargeTemplate()

        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select templatename from DischargeTemplate order by templatename asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxdischargetemplate.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxdischargetemplate.Items.Add(ds.Tables(0).Rows(i).Item("templatename"))
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the chosen discharge template's text into the discharge details box. A name with no
    ''' row throws at Rows(0), and the empty catch leaves the box as it was.
    ''' </summary>
    Private Sub ButtonLoadDischargeTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadDischargeTemplate.Click
        Try
            If ComboBoxdischargetemplate.Text <> "" Then

                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select templatedetails from DischargeTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text)
                ds.Clear()
                da.Fill(ds)
                TextBoxDischargeDetails.Text = ds.Tables(0).Rows(0).Item("templatedetails")

                da.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please select discharge template name")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Inserts or updates a discharge template with the same flow as ButtonSaveOperationTemp_Click:
    ''' insert when the trimmed name is new, update after a Yes answer when it exists.
    ''' </summary>
    Private Sub ButtonSaveDischargeTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveDischargeTemplate.Click
        Dim ex As Exception = Nothing
        Try

            Dim msql As String
            Dim sqlcmd As SqlCommand
            ' stati follows the same rules as in the operation template handlers.
            stati = 1
            If ComboBoxdischargetemplate.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                sqlcmd = New SqlCommand
                ' Same rules as the operation template: the check, the update and the insert use the
                ' trimmed name, and the update trims the details.
                da = New SqlDataAdapter("select templatename from DischargeTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text.Trim)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then

                    If MsgBox("Discharge TemplateName is available. Do you want to update Discharge details?", MsgBoxStyle.YesNo, "Discharge Template Master") = MsgBoxResult.Yes Then

                        msql = "update DischargeTemplate set templatedetails=@templatedetails where templatename=@templatename"
                        sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                        sqlcmd.Parameters.AddWithValue("@templatedetails", TextBoxDischargeDetails.Text.Trim)
                        sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text.Trim)
                        sqlcmd.ExecuteNonQuery()

                    Else
                        stati = 0
                    End If
                Else
                    msql = "insert into DischargeTemplate (templatename,templatedetails) values(@templatename,@templatedetails)"
                    sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                    sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@templatedetails", TextBoxDischargeDetails.Text)
                    sqlcmd.ExecuteNonQuery()
                End If
                da.Dispose()
                ds.Dispose()
            Else
                stati = 0
                MessageBox.Show("Please enter template name")
            End If


        Catch tex As Exception
            ex = tex
        Finally
            If Not ex Is Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    ' The discharge list is reloaded only on success, so a new name shows up in
                    ' the combo box.
                    LoadDischargeTemplate()
                    MessageBox.Show("Saved Successfully")
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a discharge template after an existence check and a Yes answer, using the untrimmed
    ''' name, and confirms the delete in the Finally block.
    ''' </summary>
    Private Sub ButtonDeleteDischargeTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteDischargeTemplate.Click
        Dim ex As Exception = Nothing
        Try
            Dim msql As String
            Dim sqlcmd As SqlCommand
            stati = 1
            If ComboBoxdischargetemplate.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                sqlcmd = New SqlCommand
                da = New SqlDataAdapter("select templatename from DischargeTemplate where templatename=@templatename", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text)
                ds.Clear()
                da.Fill(ds)

                ' Asked only when the lookup found a row.
                If ds.Tables(0).Rows.Count = 0 Then
                    stati = 0
                    MessageBox.Show("Discharge TemplateName is not available")
                ElseIf MsgBox("Discharge TemplateName is available. Do you want to delete?", MsgBoxStyle.YesNo, "Discharge Template Master") = MsgBoxResult.Yes Then

                    msql = "delete from DischargeTemplate where templatename=@templatename"
                    sqlcmd = New SqlClient.SqlCommand(msql, objsqlhelper.con)
                    sqlcmd.Parameters.AddWithValue("@templatename", ComboBoxdischargetemplate.Text)
                    sqlcmd.ExecuteNonQuery()

                Else
                    stati = 0
                End If
                da.Dispose()
                ds.Dispose()
            Else
                stati = 0
                MessageBox.Show("Please select template name")
            End If


        Catch tex As Exception
            ex = tex
        Finally
            If Not ex Is Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    ' The reload happens only after a completed delete.
                    LoadDischargeTemplate()
                    MessageBox.Show("Deleted Successfully")
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new inpatient row for the current visit from the tab's controls and returns True.
    ''' On any error it shows the message and ends without a Return, which yields False, the Boolean
    ''' default.
    ''' </summary>
    Public Function inpatientsavedata() As Boolean
        Try
            Dim sqlcmd As SqlCommand
            Dim sql As String
            Dim doa As String
            Dim dod As String
            Dim doo As String
            ' A date picker whose check box is cleared is stored as an empty string. A checked one
            ' stores the picker's displayed Text, so the stored format follows the control's
            ' format setting.
            If DateDOA.Checked = True Then
                doa = DateDOA.Text
            ElseIf DateDOA.Checked = False Then
                doa = ""
            End If
            If DateDOO.Checked = True Then
                doo = DateDOO.Text
            ElseIf DateDOO.Checked = False Then
                doo = ""
            End If
            If DateDOD.Checked = True Then
                dod = DateDOD.Text
            ElseIf DateDOD.Checked = False Then
                dod = ""
            End If
            sqlcmd = New SqlCommand
            ' Column and parameter names, including adminssiontime, must match the inpatient table
            ' and the update statement in inpatientupdatedata.
            sql = "insert into inpatient ([ipno],[patientid],[visitid],[DOA],[DOO],[DOD],[operationdetails],[dischargedetails],[operationname],[finaldiagnosis],[adminssiontime],[operationstarttime],[operationendtime],[dischargetime],[courseinhospital],[authorizationnumber]) values(@ipno,@patientid,@visitid,@DOA,@DOO,@DOD,@operationdetails,@dischargedetails,@operationname,@finaldiagnosis,@adminssiontime,@operationstarttime,@operationendtime,@dischargetime,@courseinhospital,@authorizationnumber)"
            ' ExecuteNonQuery needs the shared connection to be open already; this method does not
            ' open it itself.
            sqlcmd = New SqlClient.SqlCommand(sql, objsqlhelper.con)
            sqlcmd.Parameters.AddWithValue("@ipno", TextBoxIPNo.Text)
            ' Here patient id, operation details, discharge details, operation name, final
            ' diagnosis and authorization number are trimmed. The times, IP number, visit number
            ' and course go in as typed.
            sqlcmd.Parameters.AddWithValue("@patientid", txtpatientid.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            sqlcmd.Parameters.AddWithValue("@DOA", doa)
            sqlcmd.Parameters.AddWithValue("@DOO", doo)
            sqlcmd.Parameters.AddWithValue("@DOD", dod)
            sqlcmd.Parameters.AddWithValue("@operationdetails", TextBoxOperationDetails.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@dischargedetails", TextBoxDischargeDetails.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@operationname", TextBoxOperationName.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@finaldiagnosis", TextBoxFinalDiagnosis.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@adminssiontime", TextBoxAdmissionTime.Text)
            sqlcmd.Parameters.AddWithValue("@operationstarttime", TextBoxOPStartTime.Text)
            sqlcmd.Parameters.AddWithValue("@operationendtime", TextBoxOPEndTime.Text)
            sqlcmd.Parameters.AddWithValue("@dischargetime", TextBoxDischargeTime.Text)
            sqlcmd.Parameters.AddWithValue("@courseinhospital", ComboBoxCourse.Text)
            sqlcmd.Parameters.AddWithValue("@authorizationnumber", TextBoxAuthorization.Text.Trim)
            sqlcmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Writes the inpatient record for the current visit. It updates the row whose visitid matches,
    ''' or inserts one through inpatientsavedata when none exists, and returns True on success or
    ''' False after showing an error.
    ''' </summary>
    Public Function inpatientupdatedata() As Boolean
        Try
            Dim j As Integer
            Dim daVisit As New SqlDataAdapter("select visitid from inpatient where visitid=@visitid", objsqlhelper.con)
            Dim dsVisit As New DataSet
            daVisit.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            daVisit.Fill(dsVisit)
            If dsVisit.Tables(0).Rows.Count > 0 Then
                ' CInt converts the stored visit id; a non-numeric value throws and ends in the
                ' catch.
                j = CInt(dsVisit.Tables(0).Rows(0).Item("visitid"))
            Else
                j = 0
            End If
            daVisit.Dispose()
            dsVisit.Dispose()
            ' This branch returns inpatientsavedata's result.
            If j = 0 Then
                Return inpatientsavedata()
            Else
                ' ExecuteNonQuery requires an open connection, whereas the Fill above opens and
                ' closes a closed connection by itself, so the connection is opened here before
                ' the update.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                Dim doa As String
                Dim doo As String
                Dim dod As String

                If DateDOA.Checked = True Then
                    doa = DateDOA.Text
                ElseIf DateDOA.Checked = False Then
                    doa = ""
                End If
                If DateDOO.Checked = True Then
                    doo = DateDOO.Text
                ElseIf DateDOO.Checked = False Then
                    doo = ""
                End If
                If DateDOD.Checked = True Then
                    dod = DateDOD.Text
                ElseIf DateDOD.Checked = False Then
                    dod = ""
                End If
                ' visitid is both set and matched in WHERE through the same parameter, so the
                ' visit number stays unchanged. Every other column is overwritten from the form,
                ' and all rows with this visit id are updated.
                sql = "UPDATE inpatient SET ipno=@ipno, patientid=@patientid,visitid=@visitid,DOA=@DOA,DOO=@DOO,DOD=@DOD,operationdetails=@operationdetails,dischargedetails=@dischargedetails,operationname=@operationname,finaldiagnosis=@finaldiagnosis,adminssiontime=@adminssiontime,operationstarttime=@operationstarttime,operationendtime=@operationendtime,dischargetime=@dischargetime,courseinhospital=@courseinhospital,authorizationnumber=@authorizationnumber WHERE visitid=@visitid"
                Dim sqlcmd As SqlCommand
                sqlcmd = New SqlClient.SqlCommand(sql, objsqlhelper.con)
                sqlcmd.Parameters.AddWithValue("@ipno", TextBoxIPNo.Text)
                ' Unlike the insert, only operation details and authorization number are trimmed
                ' here. Patient id, discharge details, operation name and final diagnosis are
                ' written as typed.
                sqlcmd.Parameters.AddWithValue("@patientid", txtpatientid.Text)
                sqlcmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                sqlcmd.Parameters.AddWithValue("@DOA", doa)
                sqlcmd.Parameters.AddWithValue("@DOO", doo)
                sqlcmd.Parameters.AddWithValue("@DOD", dod)
                sqlcmd.Parameters.AddWithValue("@operationdetails", TextBoxOperationDetails.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@dischargedetails", TextBoxDischargeDetails.Text)
                sqlcmd.Parameters.AddWithValue("@operationname", TextBoxOperationName.Text)
                sqlcmd.Parameters.AddWithValue("@finaldiagnosis", TextBoxFinalDiagnosis.Text)
                sqlcmd.Parameters.AddWithValue("@adminssiontime", TextBoxAdmissionTime.Text)
                sqlcmd.Parameters.AddWithValue("@operationstarttime", TextBoxOPStartTime.Text)
                sqlcmd.Parameters.AddWithValue("@operationendtime", TextBoxOPEndTime.Text)
                sqlcmd.Parameters.AddWithValue("@dischargetime", TextBoxDischargeTime.Text)
                sqlcmd.Parameters.AddWithValue("@courseinhospital", ComboBoxCourse.Text)
                sqlcmd.Parameters.AddWithValue("@authorizationnumber", TextBoxAuthorization.Text.Trim)
                sqlcmd.ExecuteNonQuery()
                Return True
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Paints the tab background on every paint with a diagonal gradient from beige to a colour
    ''' read from the settings table.
    ''' </summary>
    Private Sub TabPage9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage9.Paint
        Try
            ' The rectangle uses the form's width and height rather than the tab page's, so it
            ' covers the page whenever the page is no larger than the form.
            Dim gb As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The language column of setting row 2 is fetched through objsqlhelper.getdata,
            ' converted with CInt and taken as an ARGB value. ForwardDiagonal runs the blend from
            ' the top-left corner to the bottom-right.
            Dim b2 As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(gb, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(b2, gb)
            ' The brush is disposed after each paint; an error before this point skips painting
            ' silently.
            b2.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
End Namespace
