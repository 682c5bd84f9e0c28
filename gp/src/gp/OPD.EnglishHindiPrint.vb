' Handles the OPD form's print buttons, upkeep of prescription and visit templates, a combo box
' width helper and dictation start and stop. Each print button first writes a language to the
' setting row with id 1, moves the tick mark in MDIMain's language menu and re-runs the list
' loaders on this form and on frmmedicinemaster. It then looks up the patient ID in Patientmast to
' choose between updating and saving. Last, it passes the patient, doctor and visit ids to
' frmprint and prints a Crystal report. Template routines work on rows keyed by the name in a
' combo box, then rebuild that combo's items from the distinct names stored.
Imports System.Data.OleDb

Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports gp.vellenix.Data

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hindi A4 print: switches the language to Hindi, saves or updates the patient, loads the
    ''' discharge template, then prints the "pres" report through frmprint.rpt.
    ''' </summary>
    Private Sub ha4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ha4.Click

        Try
            Dim cmdsetting As SqlCommand = New SqlCommand

            ' Only the setting row with id 1 is changed, and the menu tick set below is made to
            ' match the language written here.
            Dim sqlsetting As String = "update setting set language='Hindi' where id=1"

            cmdsetting = New SqlCommand(sqlsetting, objsqlhelper.con)
            cmdsetting.ExecuteNonQuery()
            ' After these four assignments, one language menu item holds the tick image and the
            ' other three are cleared.
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = Nothing
            ' The grid edit refresh and the loaders below run after the language row is written,
            ' so they run against the new setting. The three medicine master combos are then
            ' emptied so that no text from the earlier lists stays in them.
            dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            ' The special notes text is passed through Frmserarchpatient.SPNOTE, and the box is
            ' replaced with what that call returns.
            TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                ' The three timers are turned off before the save, and nothing in this method
                ' turns them back on.
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim dadpatientstatusadd As New SqlDataAdapter
                Dim dspatientstatusadd As New DataSet

                Dim sqlcheck As String = ""

                ' This lookup chooses between update and insert. For example, with txtpatientid
                ' "105" and a Patientmast row with ID 105, the returned id compares equal to the
                ' text after VB converts between the two types. updatepatient1 and then
                ' updatepatient run in that case.
                sqlcheck = "select ID from Patientmast where ID=@ID"
                dadpatientstatusadd = New SqlDataAdapter(sqlcheck, objsqlhelper.con)
                dadpatientstatusadd.SelectCommand.Parameters.AddWithValue("@ID", txtpatientid.Text)
                dspatientstatusadd.Clear()
                dadpatientstatusadd.Fill(dspatientstatusadd)
                Try
                    ' An empty result and a mismatched id both end in SavePatient. An exception
                    ' from the update calls is passed on, so a failed update never saves a second
                    ' patient.
                    If dspatientstatusadd.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()

                    Else
                        SavePatient()

                    End If

                Catch ex As Exception When dspatientstatusadd.Tables(0).Rows.Count = 0
                    SavePatient()

                End Try

                ' Failures in the save block are shown, and printing below is skipped after a
                ' failed save.
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            Try
                ' Everything from here to the print runs after the save has been committed. A
                ' failure in this block shows a message and does not undo the save.
                LoadDischargeTemplate()
                Dim dadtemp6 As New SqlDataAdapter
                Dim dstemp6 As New DataSet
                Dim doctid As Integer

                ' The doctor id is found by the exact name shown in cmbdoctor.
                dadtemp6 = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                dadtemp6.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                dstemp6.Clear()
                dadtemp6.Fill(dstemp6)
                ' If no doctor has this exact name, Rows(0) throws and the surrounding catch skips
                ' printing and shows the error.
                doctid = dstemp6.Tables(0).Rows(0).Item("id")
                ' frmprint's patient, doctor, visit and report-name fields are all set before
                ' CrystalReportViewer1_Load is called, so they are already in place when it runs.
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "pres"
                ' The click's EventArgs is passed as both the sender and the event arguments.
                Call frmprint.CrystalReportViewer1_Load(e, e)
                ' Prints one copy, not collated. A start and end page of 0 makes Crystal print
                ' every page of the report.
                frmprint.rpt.PrintToPrinter(1, False, 0, 0)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            ' Only failures in the setting update and list refresh reach this message box. Save
            ' and print failures are caught and shown inside.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' English A5 print: the same setting, refresh and save flow as the Hindi button, with English
    ''' ticked. It calls loadprintreportdata and prints the "presa5" report through frmprint.rpta5.
    ''' </summary>
    Private Sub ea5btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ea5btn.Click
        Try
            Dim cmdsetting As SqlCommand = New SqlCommand

            Dim sqlsetting As String = "update setting set language='English' where id=1"

            cmdsetting = New SqlCommand(sqlsetting, objsqlhelper.con)
            cmdsetting.ExecuteNonQuery()
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.MarathiToolStripMenuItem.Image = Nothing
            dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim dadpatientstatusadd As New SqlDataAdapter
                Dim dspatientstatusadd As New DataSet

                Dim sqlcheck As String = ""

                sqlcheck = "select ID from Patientmast where ID=@ID"
                dadpatientstatusadd = New SqlDataAdapter(sqlcheck, objsqlhelper.con)
                dadpatientstatusadd.SelectCommand.Parameters.AddWithValue("@ID", txtpatientid.Text)
                dspatientstatusadd.Clear()
                dadpatientstatusadd.Fill(dspatientstatusadd)
                Try
                    If dspatientstatusadd.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()

                    Else
                        SavePatient()

                    End If

                Catch ex As Exception When dspatientstatusadd.Tables(0).Rows.Count = 0
                    SavePatient()

                End Try

                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            Try
                loadprintreportdata()
                Dim dadtemp6 As New SqlDataAdapter
                Dim dstemp6 As New DataSet
                Dim doctid As Integer

                dadtemp6 = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                dadtemp6.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                dstemp6.Clear()
                dadtemp6.Fill(dstemp6)
                doctid = dstemp6.Tables(0).Rows(0).Item("id")
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctid
                frmprint.visitid.Text = txtvisitno.Text
                ' The report name and the report object printed belong together: "presa5" goes
                ' with rpta5, and "pres" goes with rpt in the A4 handlers.
                frmprint.reporttext.Text = "presa5"
                Call frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpta5.PrintToPrinter(1, False, 0, 0)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' English A4 print: the same as the A5 English button, except that the report name is "pres"
    ''' and the printed object is frmprint.rpt.
    ''' </summary>
    Private Sub ea4btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ea4btn.Click
        Try
            Dim cmdsetting As SqlCommand = New SqlCommand

            Dim sqlsetting As String = "update setting set language='English' where id=1"

            cmdsetting = New SqlCommand(sqlsetting, objsqlhelper.con)
            cmdsetting.ExecuteNonQuery()
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.MarathiToolStripMenuItem.Image = Nothing
            dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim dadpatientstatusadd As New SqlDataAdapter
                Dim dspatientstatusadd As New DataSet

                Dim sqlcheck As String = ""

                sqlcheck = "select ID from Patientmast where ID=@ID"
                dadpatientstatusadd = New SqlDataAdapter(sqlcheck, objsqlhelper.con)
                dadpatientstatusadd.SelectCommand.Parameters.AddWithValue("@ID", txtpatientid.Text)
                dspatientstatusadd.Clear()
                dadpatientstatusadd.Fill(dspatientstatusadd)
                Try
                    If dspatientstatusadd.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()

                    Else
                        SavePatient()

                    End If

                Catch ex As Exception When dspatientstatusadd.Tables(0).Rows.Count = 0
                    SavePatient()

                End Try

                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            Try
                loadprintreportdata()
                Dim dadtemp6 As New SqlDataAdapter
                Dim dstemp6 As New DataSet
                Dim doctid As Integer

                dadtemp6 = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                dadtemp6.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                dstemp6.Clear()
                dadtemp6.Fill(dstemp6)
                doctid = dstemp6.Tables(0).Rows(0).Item("id")
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "pres"
                Call frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpt.PrintToPrinter(1, False, 0, 0)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Widens the drop-down list so that its longest item fits. The list only ever grows: it is
    ''' never made narrower than its current DropDownWidth.
    ''' </summary>
    Private Sub TextBox221_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox221.DropDown
        Try

            Dim senderComboBox As ComboBox = DirectCast(sender, ComboBox)

            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            ' In Gujarati mode the items are measured with the Gujarati font, so the width fits
            ' that font rather than the control's own font.
            If whichlauguage = "Gujarati" Then
                font = New Font("Gujrati Saral-4", 10.0F, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            End If

            Dim newWidth As Integer

            For Each s As String In CType(sender, ComboBox).Items
                ' Example: with DropDownWidth 120 and items measuring 95.4 and 180.7 pixels, CInt
                ' gives 95 and 181, so the width becomes 181.
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If

            Next
            ' Only a font created above is disposed. The control's own Font object is left alone.
            If font IsNot senderComboBox.Font Then font.Dispose()
            End Using
            ' If an item is not a String or measuring fails, the empty catch drops the error and
            ' the width stays as it was.
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox221_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox221.KeyDown
        Try


            ' Pressing Enter acts like clicking PictureBox3, with the KeyEventArgs passed in both
            ' argument places.
            If e.KeyCode = Keys.Enter Then
                PictureBox3_Click_2(e, e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This replaces the stored template named in cmbprescriptionTemp with the current grid rows.
    ''' Any exception, including one thrown partway through the inserts, is shown in a message.
    ''' </summary>
    Sub updateprescriptiontemp()
        Try


            Dim index As Integer

            Dim dad As New SqlDataAdapter
            Dim ds As New DataSet

            ' When the grid has at least one row, every stored row with this template name is
            ' deleted here, before the new rows are inserted.
            For index = 0 To dgvprescription.RowCount - 1
                sql = "delete from PrescriptionTemplates where Templates = @Templates"
                Dim cmddelete As New SqlCommand(sql, objsqlhelper.con)
                cmddelete.Parameters.AddWithValue("@Templates", cmbprescriptionTemp.Text)
                cmddelete.ExecuteNonQuery()
            Next


            Dim row As Integer
            For row = 0 To dgvprescription.RowCount - 1

                sql = "insert into PrescriptionTemplates (Templates,IE,Type,Drug,Medicine,Dosage,Duration,Total,DosageRemarks,Notes,price,purchaseamount,difference,specialnotes)values("


                sql += "@Templates,@IE,@Type,@Drug"
                sql += ",@Medicine,@Dosage,@Duration,@Total,@DosageRemarks,@Notes,@price,@purchaseamount,@difference,@specialnotes)"
                Dim cmdset As SqlCommand
                cmdset = New SqlCommand(sql, objsqlhelper.con)
                cmdset.Parameters.AddWithValue("@Templates", cmbprescriptionTemp.Text)
                ' Concatenating with "" turns each cell value into text, so a cell holding Nothing
                ' is stored as an empty string.
                cmdset.Parameters.AddWithValue("@IE", "" & dgvprescription.Rows(row).Cells("ie").Value)
                cmdset.Parameters.AddWithValue("@Type", "" & dgvprescription.Rows(row).Cells("type").Value)
                cmdset.Parameters.AddWithValue("@Drug", "" & dgvprescription.Rows(row).Cells("drug").Value)
                cmdset.Parameters.AddWithValue("@Medicine", "" & dgvprescription.Rows(row).Cells("medicinename").Value)
                cmdset.Parameters.AddWithValue("@Dosage", "" & dgvprescription.Rows(row).Cells("Dosage").Value)
                cmdset.Parameters.AddWithValue("@Duration", "" & dgvprescription.Rows(row).Cells("duration").Value)
                cmdset.Parameters.AddWithValue("@Total", "" & dgvprescription.Rows(row).Cells("total").Value)
                cmdset.Parameters.AddWithValue("@DosageRemarks", "" & dgvprescription.Rows(row).Cells("dosageremarks").Value)
                cmdset.Parameters.AddWithValue("@Notes", "" & dgvprescription.Rows(row).Cells("Notes").Value)
                cmdset.Parameters.AddWithValue("@price", "" & dgvprescription.Rows(row).Cells("price").Value)
                cmdset.Parameters.AddWithValue("@purchaseamount", "" & dgvprescription.Rows(row).Cells("purchaseamount").Value)
                cmdset.Parameters.AddWithValue("@difference", "" & dgvprescription.Rows(row).Cells("diff").Value)
                ' Every inserted row gets the same special notes, taken from TextBox22 and not
                ' from the grid.
                cmdset.Parameters.AddWithValue("@specialnotes", TextBox22.Text)
                cmdset.ExecuteNonQuery()
                dgvprescription.Rows(row).Cells("id").Value = Getid("Select MAX(id) from prescriptiontemplates") - 1
            Next
            ' The combo is cleared and refilled from the distinct template names after the success
            ' message, so a new name appears in the list.
            cmbprescriptionTemp.Items.Clear()
            MsgBox("Prescription template updated successfully", MsgBoxStyle.Information, "Update Prescription Template")

            dad = New SqlDataAdapter("select DISTINCT Templates from PrescriptionTemplates", objsqlhelper.con)
            ds.Clear()
            dad.Fill(ds)
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbprescriptionTemp.Items.Add(ds.Tables(0).Rows(i).Item("templates"))

            Next
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub deleteprescriptiontemp()
        ' Unlike the update routine, this routine drops any failure without showing a message.
        Try


            Dim index As Integer

            Dim dad As New SqlDataAdapter
            Dim ds As New DataSet

            ' This is the same per-row delete as in the update. It runs at least once, so the
            ' template is removed even with zero grid rows.
            For index = 0 To Math.Max(dgvprescription.RowCount - 1, 0)
                sql = "delete from PrescriptionTemplates where Templates = @Templates"
                Dim cmddelete As New SqlCommand(sql, objsqlhelper.con)
                cmddelete.Parameters.AddWithValue("@Templates", cmbprescriptionTemp.Text)
                cmddelete.ExecuteNonQuery()
            Next
            ' The name list is rebuilt from the table, so the deleted name no longer appears once
            ' this completes.
            cmbprescriptionTemp.Items.Clear()
            MsgBox("Prescription template deleted successfully", MsgBoxStyle.Information, "Update Prescription Template")

            dad = New SqlDataAdapter("select DISTINCT Templates from PrescriptionTemplates", objsqlhelper.con)
            ds.Clear()
            dad.Fill(ds)

            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbprescriptionTemp.Items.Add(ds.Tables(0).Rows(i).Item("templates"))

            Next
            Exit Sub
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Any exception that escapes is dropped without a message. Errors inside the routine are
    ''' already shown by its own catch.
    ''' </summary>
    Private Sub updateprescriptiontemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateprescriptiontemplate.Click
        Try

            updateprescriptiontemp()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any exception is dropped, which matches the silent catch inside the delete routine.
    ''' </summary>
    Private Sub deleteprescriptiontemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteprescriptiontemplate.Click
        Try

            deleteprescriptiontemp()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnupdatetemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdatetemp.Click
        Try

            ' A blank name never reaches the update. The user gets a message instead.
            If cmbvisittemplate.Text <> "" Then
                updatevisittemplates()
            Else
                MsgBox("Template name can not be left blank")

            End If


        Catch ex As Exception
        End Try
    End Sub

    Sub updatevisittemplates()
        Try

            Dim dad As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            ' The update matches on the template name only. The success message below is shown
            ' whatever number of rows the update changed.
            sql = "update VisitTemplates set Visitcomplaints=@complaints, VisitPastMedicalHistory = @pastmedicalhistory,VisitInvistigation = @invistigation,VisitFindings = @findings,VisitFianlDiagnosis = @finaldiagnosis ,VisitRemarks = @visitremarks where Templates=@Templates"
            Dim cmdupdate As New SqlCommand(sql, objsqlhelper.con)
            cmdupdate.Parameters.AddWithValue("@complaints", txtcomplaints.Text)
            cmdupdate.Parameters.AddWithValue("@pastmedicalhistory", txtpastmedicalhistory.Text)
            cmdupdate.Parameters.AddWithValue("@invistigation", txtinvistigation.Text)
            cmdupdate.Parameters.AddWithValue("@findings", txtfindings.Text)
            cmdupdate.Parameters.AddWithValue("@finaldiagnosis", txtfinaldiagnosis.Text)
            cmdupdate.Parameters.AddWithValue("@visitremarks", txtvisitremarks.Text)
            cmdupdate.Parameters.AddWithValue("@Templates", cmbvisittemplate.Text)
            cmdupdate.ExecuteNonQuery()
            MsgBox("Visit template updated successfully", MsgBoxStyle.Information, "Save Template")
            ' After the update, the visit template combo is rebuilt from the distinct names in
            ' visitTemplates.
            cmbvisittemplate.Items.Clear()
            dad = New SqlDataAdapter("select DISTINCT Templates from visitTemplates", objsqlhelper.con)
            ds.Clear()
            dad.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbvisittemplate.Items.Add(ds.Tables(0).Rows(i).Item("templates"))

            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks the user to confirm first. If the answer is No, nothing is deleted and the list is left
    ''' as it is.
    ''' </summary>
    Private Sub btndeletetemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dad As New SqlDataAdapter
        Dim ds As New DataSet
        Dim name As String = "Are you sure want to delete information of visit template ?"
        Dim response As MsgBoxResult
        response = MsgBox(name, MsgBoxStyle.YesNo, "Delete")
        If response = MsgBoxResult.Yes Then
            Try

                Dim i As Integer
                ' Removes every VisitTemplates row stored under this name, then reloads the name
                ' list. Errors are dropped without a message.
                sql = "delete from VisitTemplates where Templates=@Templates"
                Dim cmddelete As New SqlCommand(sql, objsqlhelper.con)
                cmddelete.Parameters.AddWithValue("@Templates", cmbvisittemplate.Text)
                cmddelete.ExecuteNonQuery()
                MsgBox("Visit template deleted successfully", MsgBoxStyle.Information, "Save Template")
                cmbvisittemplate.Items.Clear()
                dad = New SqlDataAdapter("select DISTINCT Templates from visitTemplates", objsqlhelper.con)
                ds.Clear()
                dad.Fill(ds)
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cmbvisittemplate.Items.Add(ds.Tables(0).Rows(i).Item("templates"))

                Next

            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The shared recognition context and its grammar are created on the first click only, then
        ' reused on later clicks.
        If RecoContext Is Nothing Then
            RecoContext = New SpeechLib.SpSharedRecoContextClass
            Grammar = RecoContext.CreateGrammar(1)
            ' Dictation is loaded with an empty topic name on the grammar created with id 1.
            Grammar.DictationLoad("")
        End If
        ' Turning dictation on also swaps the buttons, so only the stop button is enabled while
        ' dictation runs.
        Grammar.DictationSetState(SpeechLib.SpeechRuleState.SGDSActive)
        Button5.Enabled = False
        Button6.Enabled = True
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' This uses the Grammar created by Button5_Click, and it switches dictation off without
        ' freeing the context.
        Grammar.DictationSetState(SpeechLib.SpeechRuleState.SGDSInactive)

        Button5.Enabled = True
        Button6.Enabled = False
    End Sub

    ''' <summary>
    ''' Takes the arguments of a recognition hypothesis event. Its only effect is to disable
    ''' Button6, and it does not enable Button5 again.
    ''' </summary>
    Private Sub OnHypo(ByVal StreamNumber As Integer, ByVal StreamPosition As Object, ByVal Result As SpeechLib.ISpeechRecoResult)

        Button6.Enabled = False
    End Sub
End Class
End Namespace
