' Supports the OPD form's visit and prescription templates, charge receipts and a few input
' helpers, all through the shared objsqlhelper connection. A visit template fills the six visit
' text boxes from one VisitTemplates row. A prescription template is loaded into the shared myDS
' "medicinemast" table. Each medicine is checked against the comma-separated allergy text, then
' appended to dgvprescription at index precount and priced from its latest purchase entry. The
' receipt grid builds its four columns on the first call and resets its rows on later calls, so
' precount and the grid's column count act as state that survives between calls.
Option Explicit On


Imports System.Data.SqlClient
Imports System.Data

Imports gp.vellenix.Data

Namespace gp
Partial Public Class OPD
    Inherits Form

    ''' <summary>
    ''' Has no Handles clause, so it only runs if wired elsewhere. A new clscommonfun is created on
    ''' each key press, and when Checkisdigit rejects the character, setting Handled stops it from
    ''' reaching the text box.
    ''' </summary>
    Private Sub txtpin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then
                e.Handled = True
            End If

        Catch ex As Exception

        Finally
            ' Runs on both the normal and the exception path, so the shared field never keeps the
            ' helper from a previous key press.
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Only a Yes answer calls Close, which raises the form's normal closing events; No leaves the
    ''' form open.
    ''' </summary>
    Public Sub Closeform()
        Try
            If MsgBox("Are you want to close OPD?", MsgBoxStyle.YesNo, "Close") = MsgBoxResult.Yes Then
                Close()

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lblclose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label67.Click, lblclose.Click

    End Sub

    ''' <summary>
    ''' Calls the same NewPatient(False) as pboxnewpatient_Click, but without starting Timer1.
    ''' </summary>
    Private Sub lblnewpatient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblnewpatient.Click
        NewPatient(False)
    End Sub
    ''' <summary>
    ''' Reads the integer in setting row id=3, column "language", as an ARGB colour and applies it
    ''' as the foreground of every top-level control and of the named tab pages and grids. The query
    ''' runs again for each assignment, and a value CInt cannot convert ends the method at the
    ''' Catch, leaving earlier controls already recoloured. For example, a stored -16777216 is ARGB
    ''' 0xFF000000, which is opaque black.
    ''' </summary>
    Function changeclr()
        Try
            ' Me.Controls holds only direct children, so controls inside tab pages are not reached
            ' by this loop; that is why the tab pages and grids are set one by one below.
            For i As Integer = 0 To Me.Controls.Count - 1
                Me.Controls.Item(i).BackColor = Color.Transparent
                Me.Controls.Item(i).ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            Next
            Me.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage1.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage2.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage3.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage4.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage9.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPage10.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            TabPager.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))

            dgvprescription.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
            dgvreceipt.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
        Catch ex As Exception

        End Try
    End Function

    Private Sub lblsave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblsave.Click

    End Sub

    ''' <summary>
    ''' Widens the drop-down list so the longest item fits, measured in the combo's own font; it
    ''' never narrows below the current DropDownWidth. For example, with width 121 and a widest item
    ''' measuring 180.6, the Single is rounded to 181 on assignment to the Integer, so DropDownWidth
    ''' becomes 181.
    ''' </summary>
    Private Sub cmbfamilyname_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbfamilyname.DropDown
        Try

            Dim width As Integer
            width = CType(sender, ComboBox).DropDownWidth
            Dim g As Graphics = CType(sender, ComboBox).CreateGraphics()
            Dim font As Font = CType(sender, ComboBox).Font
            Dim newWidth As Integer
            Dim s As String
            For Each s In CType(sender, ComboBox).Items
                newWidth = g.MeasureString(s, font).Width
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            CType(sender, ComboBox).DropDownWidth = width
            g.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Enter, the typed text and which = 1 are placed on the SearchFamily form before
    ''' ShowDialog, so both values are already set when the modal dialog runs. Other keys pass
    ''' through untouched.
    ''' </summary>
    Private Sub cmbfamilyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbfamilyname.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Dim str As String
                str = cmbfamilyname.Text
                SearchFamily.which = 1
                SearchFamily.txtfamilyname.Text = str
                SearchFamily.ShowDialog()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Has no Handles clause; all saving work is in savevisittemplates.
    ''' </summary>
    Private Sub btnsavevisittemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        savevisittemplates()
    End Sub

    ''' <summary>
    ''' Chooses between updating and inserting by checking for an existing PrescriptionTemplates row
    ''' with the same name, using a parameter rather than concatenated text.
    ''' </summary>
    Private Sub btnprecriptiontemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnprecriptiontemp.Click
        Try
            Dim dtable As New SqlDataAdapter
            Dim dset As New DataSet
            dtable = New SqlDataAdapter("select * FROM PrescriptionTemplates where Templates = @template", objsqlhelper.con)
            dtable.SelectCommand.Parameters.AddWithValue("@template", cmbprescriptionTemp.Text)
            dset.Clear()
            dtable.Fill(dset)
            ' The existence check comes first, so a blank name reaches the message only when no
            ' row has a blank Templates value; a matching row always goes to
            ' updateprescriptiontemp.
            If dset.Tables(0).Rows.Count > 0 Then
                updateprescriptiontemp()
            ElseIf cmbprescriptionTemp.Text <> "" Then
                SavePrescriptionTemplates()
            Else
                MsgBox("Template name can not be blank.")
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause; the sender passed along is not used by Loadvisittemplatedata.
    ''' </summary>
    Private Sub cmbvisittemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Loadvisittemplatedata(sender)
    End Sub
    ''' <summary>
    ''' Fills the visit text boxes from the first VisitTemplates row whose name matches the combo
    ''' text. When no row matches, the boxes keep their current contents. The column names read
    ''' below must match the table exactly, including their spelling.
    ''' </summary>
    Sub Loadvisittemplatedata(ByVal s)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim reader As SqlDataReader
            Dim query
            ' Doubling quotes keeps the name inside the literal; for example, O'Brien becomes
            ' 'O''Brien'.
            query = "SELECT * from VisitTemplates where Templates ='" & cmbvisittemplate.Text.Replace("'", "''") & "'"
            ' Get the data.
            reader = objsqlhelper.ExecuteDataReader(SqlHelper.strCon, query)
            ' Only the first matching row is used, and a DBNull column becomes an empty string
            ' through ToString.
            If reader.Read Then
                txtcomplaints.Text = reader.Item("Visitcomplaints").ToString()
                txtpastmedicalhistory.Text = reader.Item("VisitPastMedicalHistory").ToString()
                txtinvistigation.Text = reader.Item("VisitInvistigation").ToString()
                txtfindings.Text = reader.Item("VisitFindings").ToString()
                txtfinaldiagnosis.Text = reader.Item("VisitFianlDiagnosis").ToString()
                txtvisitremarks.Text = reader.Item("VisitRemarks").ToString()
            End If
            reader.Close()
            Cursor.Current = Cursors.Arrow

        Catch ex As Exception
            ' Restores the normal cursor when the query or the reads fail, since the normal path
            ' resets it only after the reader closes.
            Cursor.Current = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Appends every medicine of the chosen prescription template to dgvprescription without
    ''' clearing rows already there, so loading the same template twice adds its medicines twice.
    ''' precount is the index each new grid row is expected to take. It advances by one after each
    ''' appended row, so it must match the number of rows the grid holds before the call.
    ''' </summary>
    Sub loadprescriptiontemplates(ByVal s)
        Try
            Dim dset As DataSet = Nothing
            Dim dtable As New SqlDataAdapter
            Try
                Cursor.Current = Cursors.WaitCursor
                ' Aliasing medicine as medicinename lets the grid copy below use the same name as
                ' the grid column.
                dtable = New SqlDataAdapter("SELECT ie,type,drug,medicine as medicinename,dosage,duration,total,dosageremarks,notes,specialnotes,mid from PrescriptionTemplates where Templates=@template", objsqlhelper.con)
                dtable.SelectCommand.Parameters.AddWithValue("@template", cmbprescriptionTemp.Text)
                ' Clearing first matters because Fill adds to whatever the shared table already
                ' holds from earlier use.
                myDS.Tables("medicinemast").Clear()
                dtable.Fill(myDS.Tables("medicinemast"))
                Dim ii As Integer
                Dim flag As Integer
                For ii = 0 To myDS.Tables("medicinemast").Rows.Count - 1
                    ' flag is reset for each template medicine; the value 1 means the user
                    ' declined to add this medicine.
                    flag = 0
                    Dim allergytext As String = txtallergy.Text
                    ' The medicine's drug text is split on "+" into components. Example: drug
                    ' "Paracetamol+Caffeine" with allergy text "Penicillin, Caffeine" gives
                    ' entries "Penicillin" and " Caffeine". The second entry contains the
                    ' component "Caffeine", so it matches even with its leading space and prompts.
                    ' An allergy entry "Caff" would not match, because the entry must contain the
                    ' component and not the other way round.
                    Dim drugtext As String = objsqlhelper.getdata("SELECT drug from medicinemast where name='" & myDS.Tables("medicinemast").Rows(ii)("medicinename").ToString().Replace("'", "''") & "'", "drug", 0, 0)
                    Dim arr() As String = allergytext.Split(",")
                    Dim med1() As String = drugtext.Split("+")
                    For j As Integer = 0 To arr.Length - 1
                        ' Skips the empty entries left by doubled or trailing commas.
                        If Not arr(j).ToString() = "" Then
                            For i As Integer = 0 To med1.Length - 1
                                ' A match is either the whole drug text equal to the allergy
                                ' entry, or the entry containing a non-empty component. The empty
                                ' check matters because every string contains "". Both comparisons
                                ' are case-sensitive.
                                If arr(j).ToString() = objsqlhelper.getdata("SELECT drug from medicinemast where name='" & myDS.Tables("medicinemast").Rows(ii)("medicinename").ToString().Replace("'", "''") & "'", "drug", 0, 0) Or (med1(i).ToString() <> "" AndAlso arr(j).ToString().Contains(med1(i).ToString())) Then
                                    ' A "None" entry never prompts. A Yes keeps flag at 0, so a
                                    ' later matching entry prompts again, while after a No, later
                                    ' matches skip the prompt.
                                    If Not arr(j).ToString() = "None" AndAlso flag <> 1 Then
                                        If MsgBox("PATIENT HAD ALLERGY AGAINST " & arr(j).ToString() & " DO YOU WANT TO ADD MEDICINE", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                                            flag = 0

                                        Else
                                            flag = 1
                                        End If
                                    End If

                                    ' This leaves the component loop after the first match, so
                                    ' each allergy entry prompts at most once. Later allergy
                                    ' entries are still checked, and a No answer sets the flag
                                    ' for this medicine.
                                    GoTo endfor
                                End If

                            Next
                        End If
endfor:
                    Next

                    ' Only medicines the user did not decline are appended.
                    If flag <> 1 Then
                        If myDS.Tables("medicinemast").Rows.Count - 1 >= 0 Then
                            ' Rows.Add appends an empty row, which is then filled through index
                            ' precount.
                            dgvprescription.Rows.Add()

                            dgvprescription.Rows(precount).Cells("medicinename").Value = myDS.Tables("medicinemast").Rows(ii)("medicinename")
                            dgvprescription.Rows(precount).Cells("type").Value = myDS.Tables("medicinemast").Rows(ii)("type")
                            dgvprescription.Rows(precount).Cells("drug").Value = myDS.Tables("medicinemast").Rows(ii)("drug")
                            dgvprescription.Rows(precount).Cells("dosage").Value = myDS.Tables("medicinemast").Rows(ii)("dosage")
                            dgvprescription.Rows(precount).Cells("duration").Value = myDS.Tables("medicinemast").Rows(ii)("duration")
                            dgvprescription.Rows(precount).Cells("total").Value = myDS.Tables("medicinemast").Rows(ii)("total")
                            dgvprescription.Rows(precount).Cells("dosageremarks").Value = myDS.Tables("medicinemast").Rows(ii)("Dosageremarks")
                            dgvprescription.Rows(precount).Cells("Notes").Value = myDS.Tables("medicinemast").Rows(ii)("notes")
                            dgvprescription.Rows(precount).Cells("IE").Value = myDS.Tables("medicinemast").Rows(ii)("Ie")
                            dgvprescription.Rows(precount).Cells("mid").Value = myDS.Tables("medicinemast").Rows(ii)("mid")
                            dgvprescription.Rows(precount).Cells("ptype").Value = TextBoxRxType.Text
                            dgvprescription.Rows(precount).Cells("Id").Value = 0
                            ' The raw dosage remark copied above is replaced by
                            ' conv_dosageremark's result whenever the template value is non-empty.
                            If Not myDS.Tables("medicinemast").Rows(ii)("Dosageremarks") = "" Then
                                dgvprescription.Rows(precount).Cells("dosageremarks").Value = conv_dosageremark(myDS.Tables("medicinemast").Rows(ii)("Dosageremarks"))
                            End If

                            ' getnotes2 runs after each converted note, once for every medicine
                            ' that has notes.
                            If Not myDS.Tables("medicinemast").Rows(ii)("notes") = "" Then
                                dgvprescription.Rows(precount).Cells("Notes").Value = conv_notes(myDS.Tables("medicinemast").Rows(ii)("notes"))
                                getnotes2()
                            End If
                            ' Special notes are always read from the first template row, so
                            ' TextBox22 receives the same converted text for each appended
                            ' medicine.
                            If Not myDS.Tables("medicinemast").Rows(0)("specialnotes") = "" Then
                                TextBox22.Text = conv_SPNOTE1(myDS.Tables("medicinemast").Rows(0)("specialnotes"))
                            End If

                            ' Prices the row from the highest medpurchaseid recorded for this
                            ' medicine. Example: medmrp 12.5, purchaserate 9 and total 10 give
                            ' price 125, purchaseamount 90 and diff 35. If the medicine has no
                            ' purchase, MAX returns NULL and the Integer assignment throws; the
                            ' inner Catch then leaves the price cells empty, but the row stays in
                            ' the grid.
                            Try
                                Dim dtable2 As New SqlDataAdapter
                                Dim dset2 As New DataSet
                                dtable2 = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medid=@medid", objsqlhelper.con)
                                dtable2.SelectCommand.Parameters.AddWithValue("@medid", myDS.Tables("medicinemast").Rows(ii)("mid").ToString())
                                dset2.Clear()
                                dtable2.Fill(dset2)
                                Dim mpid As Integer
                                mpid = dset2.Tables(0).Rows(0)("medpurchaseid")

                                Dim dtable1 As New SqlDataAdapter
                                Dim dset1 As New DataSet
                                dtable1 = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & mpid, objsqlhelper.con)
                                dset1.Clear()
                                dtable1.Fill(dset1)
                                Dim mrpprice As Double
                                mrpprice = dset1.Tables(0).Rows(0)("medmrp")

                                dgvprescription.Rows(precount).Cells("price").Value = mrpprice * myDS.Tables("medicinemast").Rows(ii)("total")
                                Dim purchaserate As Double
                                purchaserate = dset1.Tables(0).Rows(0)("purchaserate")
                                dgvprescription.Rows(precount).Cells("purchaseamount").Value = purchaserate * myDS.Tables("medicinemast").Rows(ii)("total")
                                'Difference between price and purchase amount

                                dgvprescription.Rows(precount).Cells("diff").Value = Val(dgvprescription.Rows(precount).Cells("price").Value) - Val(dgvprescription.Rows(precount).Cells("purchaseamount").Value)


                                dset2.Dispose()
                                dtable2.Dispose()
                                dset1.Dispose()
                                dtable1.Dispose()
                            Catch ex As Exception

                            End Try


                            ' precount advances even when pricing failed, because the row was
                            ' already added and the next row's index must stay aligned.
                            precount += 1
                            dgvprescription.NotifyCurrentCellDirty(True)
                            ' Focus returns to the medicine combo, ready for adding another
                            ' medicine by hand.
                            cmbmedicinename.Focus()

                        End If
                    End If
                Next
                ' totalamount runs once, after every template row has been processed.
                totalamount()
            Catch ex As Exception
                ' Errors outside the pricing block are shown to the user, and the rows appended
                ' before the failure stay in the grid.
                MessageBox.Show(ex.Message)
                Cursor.Current = Cursors.Arrow
            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds the receipt grid on the first call and resets it on later calls. The build branch
    ''' adds the NewColumn drop-down of charge descriptions, a visible amount column, and the hidden
    ''' id and checkchange columns. With isclear True, startrow 1 requires at least one existing
    ''' row, and the first row's amount cell is blanked afterwards.
    ''' </summary>
    Sub Loadreceiptcomboset(Optional ByVal isclear As Boolean = False, Optional ByVal upd As Boolean = False)
        Dim dset As DataSet = Nothing

        Dim newcolumn1 As New DataGridViewTextBoxColumn
        Dim newcolumn2 As New DataGridViewTextBoxColumn
        Dim newcolumn3 As New DataGridViewTextBoxColumn
        Try
            Dim startrow As Integer
            Dim sql As String

            If Not isclear Then
                startrow = 0
            Else
                startrow = 1
            End If

            dgvreceipt.EditMode = DataGridViewEditMode.EditOnEnter

            ' The build branch adds exactly four columns, so a count of 4 marks a grid that is
            ' already built and sends later calls to the reset branch.
            If dgvreceipt.Columns.Count <> 4 Then
                If dgvreceipt.Rows.Count >= startrow Then
                    'load data into combo
                    sql = "SELECT id,description,amount from chargesmast order by description asc"

                    ' Clearing DataSource first detaches any earlier binding before unbound
                    ' columns are added.
                    dgvreceipt.DataSource = Nothing

                    dset = objsqlhelper.funselectstatement(sql, "table1")

                    ' NewColumn is added before it is configured; the settings made later still
                    ' apply because the grid holds the same column object.
                    dgvreceipt.Columns.Add(NewColumn)

                    With newcolumn1
                        .DataPropertyName = "Amount"
                        .HeaderText = "Amount"
                        .Name = "amount"
                        .Width = 100
                    End With
                    dgvreceipt.Columns.Add(newcolumn1)

                    With newcolumn2
                        .HeaderText = "id"
                        .DataPropertyName = "Amount"
                        .Name = "id"
                        .Visible = False
                    End With
                    dgvreceipt.Columns.Add(newcolumn2)
                    newcolumn2.ReadOnly = False

                    With newcolumn3
                        .HeaderText = "changed"
                        .DataPropertyName = "checkchange"
                        .Name = "checkchange"

                    End With
                    dgvreceipt.Columns.Add(newcolumn3)
                    newcolumn3.Visible = False

                    With NewColumn
                        .DataPropertyName = "Description"
                        .HeaderText = "Description"
                        .Name = "Description"
                        .DropDownWidth = 160
                        .Width = 160
                        .MaxDropDownItems = 5
                        .FlatStyle = FlatStyle.Flat
                        If Not dset Is Nothing Then
                            For i As Integer = 0 To dset.Tables(0).Rows.Count - 1
                                ' Item(1) is description, the second selected column, so the
                                ' drop-down lists descriptions only, sorted ascending by the
                                ' query.
                                .Items.Add(dset.Tables(0).Rows(i).Item(1).ToString)
                            Next
                        End If

                    End With
                    If isclear Then
                        ' Cells(1) is the amount column, because NewColumn was added at index 0.
                        dgvreceipt.Rows(0).Cells(1).Value = ""
                    End If
                End If
            Else
                ' The reset branch removes rows and, once exactly two rows remain, sets column 1
                ' of both rows to 0 and redraws the grid.
                For i As Integer = 0 To dgvreceipt.Rows.Count - 1
                    If dgvreceipt.Rows.Count = 2 Then
                        dgvreceipt.Rows(0).Cells(1).Value = 0
                        dgvreceipt.Rows(1).Cells(1).Value = 0
                        dgvreceipt.Refresh()
                        Exit For
                    Else
                        dgvreceipt.Rows.RemoveAt(i)
                    End If

                Next
            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same widening rule as cmbfamilyname_DropDown to the medicine list.
    ''' </summary>
    Private Sub cmbmedicinename_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmbmedicinename.DropDown
        Try
            Dim width As Integer
            width = CType(sender, ComboBox).DropDownWidth
            Dim g As Graphics = CType(sender, ComboBox).CreateGraphics()
            Dim font As Font = CType(sender, ComboBox).Font
            Dim newWidth As Integer
            Dim s As String
            For Each s In CType(sender, ComboBox).Items
                newWidth = g.MeasureString(s, font).Width
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            CType(sender, ComboBox).DropDownWidth = width
            g.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbmedicinename_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmedicinename.KeyDown
        ' Enter resets pp to 0 before calling preadd_Click, passing the key arguments as both
        ' sender and event arguments.
        If e.KeyCode = Keys.Enter Then
            Try
                pp = 0
                preadd_Click(e, e)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Users listed in opdedit under the name shown on MDIMain only get the administrator message.
    ''' Everyone else gets the patient search dialog, and CancelFlag is read after that modal dialog
    ''' returns. Only when it is False are Label20 and pboxdelete enabled.
    ''' </summary>
    Private Sub lbledit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbledit.Click
        Try

            Dim dset As New DataSet
            Dim dtable As New SqlDataAdapter
            dtable = New SqlDataAdapter("select * from opdedit where username=@username", objsqlhelper.con)
            dtable.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            dset.Clear()
            dtable.Fill(dset)

            If dset.Tables(0).Rows.Count > 0 Then
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            Else
                Dim frmse As New Frmserarchpatient()
                frmse.ShowDialog()

                If Not CancelFlag Then
                    Label20.Enabled = True
                    pboxdelete.Enabled = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label20.Click

    End Sub

    ''' <summary>
    ''' Timer1 is started only if it is not already running, so repeated clicks do not restart it.
    ''' The new-patient reset then runs as it does for the label.
    ''' </summary>
    Private Sub pboxnewpatient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pboxnewpatient.Click
        Try
            If Not Timer1.Enabled Then
                Timer1.Enabled = True
            End If
            NewPatient(False)
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
