' Event handlers for the OPD form cover printing the visit report, opening the inpatient history,
' composing a prescription SMS, Enter-key shortcuts, dropdown widening and blocking the apostrophe
' key in free-text boxes. Handlers on the form's text and combo boxes either drop a typed
' apostrophe or, on Enter, append the combo's text to a matching multi-line field with a comma
' separator. The DropDown handlers widen each combo's list to its longest item. Printing and the
' SMS both read from the database through objsqlhelper.con. Most handlers swallow exceptions, so a
' failure leaves the form as it was.
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls loadprintreportdata first, then resolves the selected doctor's name to its doctmast
    ''' id. It fills a frmprint with the patient, visit and doctor values, loads the inpatient
    ''' report and prints it.
    ''' </summary>
    Private Sub PrintToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim doctorid As Integer
            loadprintreportdata()
            Dim da As SqlDataAdapter = New SqlDataAdapter()
            Dim ds As DataSet = New DataSet()
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", Me.cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            ' Takes the first matching row, so duplicate doctor names use whichever row the query
            ' returns first. No match throws here, and the empty Catch ends the handler before
            ' anything is printed.
            doctorid = ds.Tables(0).Rows(0).Item("id")
            Dim frmnew As frmprint = New frmprint()
            frmnew.MdiParent = MDIMain
            frmnew.Dock = DockStyle.Fill
            frmnew.Label1.Text = txtpatientid.Text
            frmnew.visitid.Text = txtvisitno.Text
            ' The Integer id is implicitly converted to a string for the label.
            frmnew.lbldoctorid.Text = doctorid
            frmnew.reporttext.Text = "inpatient"
            ' The report is loaded explicitly before printing because the form is never shown, so
            ' its viewer's load event would not otherwise run. The labels set above must already
            ' hold their values at this point.
            frmnew.CrystalReportViewer1_Load(e, e)
            ' Sends one copy to the printer, uncollated, then disposes the hidden form.
            frmnew.inpatientreport.PrintToPrinter(1, False, 0, 0)
            frmnew.Dispose()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the inpatient history form as an MDI child filling the main window. The current
    ''' patient id is passed through its label.
    ''' </summary>
    Private Sub ButtonInpatienthistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInpatienthistory.Click

        Try

            Dim frmnew As FormINPatientHistory = New FormINPatientHistory()
            frmnew.MdiParent = MDIMain
            frmnew.Dock = DockStyle.Fill
            frmnew.LabelPatientID.Text = txtpatientid.Text
            frmnew.Show()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Setting Handled on an apostrophe stops that character from being entered. Every other key
    ''' passes through unchanged; the same rule is repeated for the boxes below.
    ''' </summary>
    Private Sub TextBoxDischargeDetails_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDischargeDetails.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBoxFinalDiagnosis_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxFinalDiagnosis.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBoxOperationDetails_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxOperationDetails.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBoxOperationName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxOperationName.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Widens the dropdown list so the longest item fits. The starting point is the current
    ''' DropDownWidth, so the width only grows across repeated openings and never shrinks.
    ''' </summary>
    Private Sub ComboBoxoperationtemplate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxoperationtemplate.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            ' Every item must be a String; any other item type makes the cast fail, and the empty
            ' Catch leaves the width unchanged.
            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                ' MeasureString returns a Single, and CType rounds it to the nearest Integer. For
                ' example, with a current width of 121 and items measuring 80.4 and 150.7, the
                ' result becomes 151.
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            ' Assigned after the Using block, so the Graphics object is already disposed by the
            ' time the new width is applied.
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Blocks the apostrophe key in the operation template combo the same way as in the text boxes.
    ''' </summary>
    Private Sub ComboBoxoperationtemplate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxoperationtemplate.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same widening as the operation template combo, applied to the discharge template list.
    ''' </summary>
    Private Sub ComboBoxdischargetemplate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxdischargetemplate.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboBoxdischargetemplate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxdischargetemplate.KeyPress

        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds an SMS with a patient line, an "Rx" line and one line per prescription row. The
    ''' setting row with id 9 decides whether all rows are listed or only those whose column 11
    ''' matches. The text and contact number are then handed to the modal FormSMSRx.
    ''' </summary>
    Private Sub ButtonSMSRx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSMSRx.Click
        Try
            Dim sms As String
            sms = "Patient : " + txtpatientname.Text + vbCrLf

            sms = sms + "Rx" + vbCrLf
            Dim i, j, k As Integer
            Dim da As SqlDataAdapter = New SqlDataAdapter()
            Dim ds As DataSet = New DataSet()
            ' Assumes the setting row with id 9 exists. If it is missing, Rows(0) throws and the
            ' message box below shows the error.
            da = New SqlDataAdapter("Select language from setting where id=9", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ' The value must be exactly "Both", "Internal" or "External". Any other value adds no
            ' prescription lines, so the SMS holds only the two header lines.
            If ds.Tables(0).Rows(0).Item("language") = "Both" Then
                For i = 0 To dgvprescription.Rows.Count - 1
                    ' Each line uses columns 1, 0, 3 and 4 in that order. For example, cells
                    ' "Tab", "X", "1-0-1" and 5 give "Tab X 1-0-1 (5 Day)".
                    sms = sms & dgvprescription.Rows.Item(i).Cells(1).Value & " " & dgvprescription.Rows.Item(i).Cells(0).Value & " " & dgvprescription.Rows.Item(i).Cells(3).Value & " (" & dgvprescription.Rows.Item(i).Cells(4).Value & " Day)" & vbCrLf
                Next

            ElseIf ds.Tables(0).Rows(0).Item("language") = "Internal" Then
                For j = 0 To dgvprescription.Rows.Count - 1

                    ' Column 11 marks each row as Internal or External. Only rows marked Internal
                    ' are included in this branch.
                    If dgvprescription.Rows.Item(j).Cells(11).Value = "Internal" Then
                        sms = sms & dgvprescription.Rows.Item(j).Cells(1).Value & " " & dgvprescription.Rows.Item(j).Cells(0).Value & " " & dgvprescription.Rows.Item(j).Cells(3).Value & " (" & dgvprescription.Rows.Item(j).Cells(4).Value & " Day)" & vbCrLf
                    End If
                Next

            ElseIf ds.Tables(0).Rows(0).Item("language") = "External" Then
                For k = 0 To dgvprescription.Rows.Count - 1

                    ' The mirror of the Internal branch: only rows whose column 11 is "External"
                    ' are included.
                    If dgvprescription.Rows.Item(k).Cells(11).Value = "External" Then
                        sms = sms & dgvprescription.Rows.Item(k).Cells(1).Value & " " & dgvprescription.Rows.Item(k).Cells(0).Value & " " & dgvprescription.Rows.Item(k).Cells(3).Value & " (" & dgvprescription.Rows.Item(k).Cells(4).Value & " Day)" & vbCrLf
                    End If
                Next
            End If

            ' Uses the default instance of FormSMSRx, so the values are set before ShowDialog
            ' blocks until that form closes.
            FormSMSRx.txtsms.Text = sms
            FormSMSRx.mobiel = txtcontactno.Text
            FormSMSRx.ShowDialog()

            Exit Sub
        Catch ex As Exception
            ' Unlike most handlers here, this one reports errors to the user instead of ignoring
            ' them.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the patient name box runs the search handler. The key-event args are
    ''' passed as both sender and args.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ButtonSearch_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the contact number box runs Button24_Click in the same way.
    ''' </summary>
    Private Sub txtcontactno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcontactno.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Button24_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Widens the referred-by list to fit its longest item, using the same measuring as the
    ''' operation template combo.
    ''' </summary>
    Private Sub cmbreferedby_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbreferedby.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same dropdown widening, applied to the doctor list.
    ''' </summary>
    Private Sub cmbdoctor_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctor.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same dropdown widening, applied to the occupation list.
    ''' </summary>
    Private Sub cmbOccupation_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOccupation.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same dropdown widening, applied to the referred-to list.
    ''' </summary>
    Private Sub cmbreferedto_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbreferedto.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same dropdown widening, applied to the investigator list.
    ''' </summary>
    Private Sub cmbinvestigator_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbinvestigator.DropDown
        Try
            Dim senderCombobox As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
            Dim width As Integer = senderCombobox.DropDownWidth
            Using g As Graphics = senderCombobox.CreateGraphics()
            Dim font As Font = senderCombobox.Font

            For Each s As String In CType(sender, System.Windows.Forms.ComboBox).Items
                Dim newWidth As Integer = CType(g.MeasureString(s, font).Width, Integer)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderCombobox.DropDownWidth = width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pressing Enter in the complaints combo moves focus to the "since" box instead of appending
    ''' text.
    ''' </summary>
    Private Sub ComboBoxComplaints_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxComplaints.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                TextBoxSince.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, appends the combo text to the past medical history box. The first entry has no
    ''' leading separator; later ones are joined with ", ". For example, "asthma" followed by
    ''' "diabetes" gives "asthma, diabetes".
    ''' </summary>
    Private Sub ComboBoxHistory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxHistory.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                ' The first entry is stored as-is, with no separator. Pressing Enter twice adds
                ' the same text twice, and an empty combo on a non-empty box adds a trailing ", ".
                If txtpastmedicalhistory.Text = "" Then
                    txtpastmedicalhistory.Text = ComboBoxHistory.Text
                Else
                    txtpastmedicalhistory.Text = txtpastmedicalhistory.Text + ", " + ComboBoxHistory.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same comma-append rule to the investigation box.
    ''' </summary>
    Private Sub ComboBoxInvestigation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxInvestigation.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                If txtinvistigation.Text = "" Then
                    txtinvistigation.Text = ComboBoxInvestigation.Text
                Else
                    txtinvistigation.Text = txtinvistigation.Text + ", " + ComboBoxInvestigation.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same comma-append rule to the findings box.
    ''' </summary>
    Private Sub ComboBoxFindings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxFindings.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                If txtfindings.Text = "" Then
                    txtfindings.Text = ComboBoxFindings.Text
                Else
                    txtfindings.Text = txtfindings.Text + ", " + ComboBoxFindings.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Appends the provisional combo's text to the final diagnosis box, using the same comma-append
    ''' rule.
    ''' </summary>
    Private Sub ComboBoxProvisional_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxProvisional.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                If txtfinaldiagnosis.Text = "" Then
                    txtfinaldiagnosis.Text = ComboBoxProvisional.Text
                Else
                    txtfinaldiagnosis.Text = txtfinaldiagnosis.Text + ", " + ComboBoxProvisional.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same comma-append rule to the visit remarks box.
    ''' </summary>
    Private Sub ComboBoxRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxRemarks.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                If txtvisitremarks.Text = "" Then
                    txtvisitremarks.Text = ComboBoxRemarks.Text
                Else
                    txtvisitremarks.Text = txtvisitremarks.Text + ", " + ComboBoxRemarks.Text
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
