' Keeps family records in the FamilyMast table through a Windows form. A grid lists the rows, and
' entering a row copies its cells into the entry controls and disables them. Buttons, labels, menu
' items and keys all route to the same add, edit, save and delete routines. Validatefun inserts
' when editflag is False and updates when it is True. The caller-set whichfrm field decides
' whether a save leaves the form ready for the next entry or copies the family name and id back to
' the OPD or PatientReg form and closes. Most queries share the helper's connection, which Load
' opens and Validatefun reopens if it has been closed.
Imports System.Data.SqlClient


Namespace gp
Public Class frmfamilymaster
    ''' <summary>
    ''' Late-bound helper that enables or disables the controls in Panel1. A new one is created
    ''' before each use, and AddDocmastRec and editrecrods set it back to Nothing in their Finally
    ''' blocks.
    ''' </summary>
    Dim objclscommonfun
    ''' <summary>
    ''' Single helper shared by the whole form. Its con carries inserts, updates and the adapters,
    ''' while ExecuteScalarValue and ExecuteNonQuery calls are passed strCon instead.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' True from an Edit click until the next save or add. It makes Validatefun run UPDATE instead
    ''' of INSERT and stops Timer1_Tick from overwriting the id box.
    ''' </summary>
    Dim editflag As Boolean = False
    ''' <summary>
    ''' Set by the opening form. "opd" and "patientreg" trigger the write-back paths after a save.
    ''' An unassigned value is Nothing, which VB's = treats as equal to "", so the form then behaves
    ''' as a standalone form.
    ''' </summary>
    Public whichfrm As String


    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub
    ''' <summary>
    ''' Flips which arrow is visible and sizes the form to match. Showing the down arrow gives a
    ''' 711x573 form with a 707x468 panel, and showing the right arrow gives 711x432 with 707x327,
    ''' so the form and panel both change by 141 pixels. Either arrow calls this method, so each
    ''' click toggles the state.
    ''' </summary>
    Public Sub Chamgeimg()
        If pboxrightarrow.Visible = False Then
            Me.pboxrightarrow.Visible = True
            Me.pboxdownarrow.Visible = False
        Else
            Me.pboxrightarrow.Visible = False
            Me.pboxdownarrow.Visible = True
        End If
        If Me.pboxrightarrow.Visible = False Then
            Dim size1 As New Size(711, 573)
            Dim size3 As New Size(707, 468)
            Me.Panel1.Size = size3
            Me.Size = size1
        Else
            Dim size1 As New Size(711, 432)
            Dim size3 As New Size(707, 327)
            Me.Panel1.Size = size3
            Me.Size = size1
        End If
    End Sub


    Private Sub frmfamilymaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim objrec
        objrec = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select max(id) from FamilyMast")
        Try
            ' Any exception thrown while disposing during close is swallowed.
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmfamilymaster_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Escape closes the form, and F2 saves through the same handler as the save picture box,
    ''' passing the key event args as both arguments.
    ''' </summary>
    Private Sub frmfamilymaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.F2 Then
                Call pboxsave_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters here. Binding the grid can raise RowEnter, which fills and disables
        ' the controls, so the clearing and AddDocmastRec afterwards leave an empty, enabled panel
        ' with a proposed id.
        Try
            If objsqlhelper.con.State = Data.ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            checkaddednew()
            Me.dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
            Me.dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            Dim selmode As System.Windows.Forms.DataGridViewSelectionMode = DataGridViewSelectionMode.FullRowSelect
            Me.dgvviewall.SelectionMode = selmode
            Me.bindgrid()
            Me.txtfamilyname.Text = ""
            Me.txtcontact.Text = ""
            Me.TXTADDRESS.Text = ""
            Me.txtcountry.Text = ""
            Me.TXTPAN.Text = ""
            Me.txtpin.Text = ""
            Me.cmbcitytownvillage.Text = ""
            Me.txtstate.Text = ""
            Me.txtarea.Text = ""
            Me.AddDocmastRec()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' With no filter it loads every FamilyMast row. Otherwise it matches names containing the
    ''' text. Single quotes are doubled so that the text stays inside the literal, for example
    ''' D'Souza becomes '%D''Souza%'. Errors are swallowed and leave the previous grid source in
    ''' place.
    ''' </summary>
    Public Sub bindgrid(Optional ByVal strname As String = "")
        Dim ds As New DataSet
        Try
            If strname = "" Then
                ds = objsqlhelper.funselectstatement("Select * from FamilyMast", "FamilyMast")
                Me.dgvviewall.DataSource = ds.Tables("FamilyMast").DefaultView
            Else
                ds = objsqlhelper.funselectstatement("Select * from FamilyMast where name like '%" & strname.Replace("'", "''") & "%'", "FamilyMast")
                Me.dgvviewall.DataSource = ds.Tables("FamilyMast").DefaultView
            End If
        Catch ex As Exception

        End Try


    End Sub
   

    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        ' Only the picture-box add starts Timer1. The label add prepares the same new entry
        ' without starting it.
        Me.AddDocmastRec()
        If Timer1.Enabled = False Then
            Me.Timer1.Enabled = True
        End If
    End Sub
    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Prepares a new entry. It clears and enables Panel1, leaves editflag False so the next save
    ''' inserts, and shows max(id) + 1 as the proposed id. For example, a max of 41 shows 42. The id
    ''' is only a preview, because the insert takes the value from SCOPE_IDENTITY. If the scalar
    ''' cannot be converted by CInt, the inner Catch skips the focus and enable steps.
    ''' </summary>
    Public Sub AddDocmastRec()
        Try
            Dim objrec
            Try
                Me.txtfamilyid.ReadOnly = True
                objclscommonfun = New clscommonfun
                objclscommonfun.AddRecords(Me.Panel1)
                objrec = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select max(id) from FamilyMast")
                If editflag = True Then
                    editflag = False

                End If
                txtfamilyid.Text = CInt(objrec) + 1
                txtfamilyname.Select()
                objclscommonfun.MakectlEnable(Me.Panel1)

            Catch ex As Exception

            End Try
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub


    Private Sub pboxclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxclose.Click
        Me.Close()
    End Sub
    Private Sub lblclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblclose.Click
        Me.Close()
    End Sub
    Private Sub pboxsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsave.Click
        ' The label save calls only Validatefun. This picture-box save also reloads the area and
        ' city suggestion lists.
        Call Validatefun()
        Me.checkaddednew()
    End Sub
    ''' <summary>
    ''' Saves the entry panel. It exits silently when the name box is disabled, which is the
    ''' read-only state after a grid row is entered, and it asks for a record when the id is blank.
    ''' Otherwise editflag picks INSERT or UPDATE, and whichfrm picks what happens afterwards. Any
    ''' exception is shown in a message box.
    ''' </summary>
    Public Sub Validatefun()
        Try
            Dim objsqlcmd As New SqlCommand
            Dim strsql As String
            If objsqlhelper.con.State = ConnectionState.Closed _
                Then objsqlhelper.con.Open()


            If txtfamilyname.Enabled = False Then
                Exit Sub
            End If

            If Me.txtfamilyid.Text.Trim = "" Then
                MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
                Me.txtfamilyname.Select()
                Exit Sub
            End If



            If editflag = False Then
                Me.txtfamilyid.Select()
                ' The trailing SELECT returns the identity created by this insert. Writing it into
                ' the id box replaces the max + 1 preview, so OPD or PatientReg receives the real
                ' key.
                strsql = "INSERT INTO [FamilyMast]([Name],[address],[city],[state],[contactno],[area],[pin],[country],[panno])" & "VALUES(@name,@address,@city,@state,@contactno,@area,@pin,@country,@panno); SELECT CAST(SCOPE_IDENTITY() AS int)"
                objsqlcmd = New SqlCommand(strsql, objsqlhelper.con)
                objsqlcmd.Parameters.AddWithValue("@name", txtfamilyname.Text)
                objsqlcmd.Parameters.AddWithValue("@address", TXTADDRESS.Text)
                objsqlcmd.Parameters.AddWithValue("@city", cmbcitytownvillage.Text)
                objsqlcmd.Parameters.AddWithValue("@state", txtstate.Text)
                objsqlcmd.Parameters.AddWithValue("@contactno", txtcontact.Text)
                objsqlcmd.Parameters.AddWithValue("@area", txtarea.Text)
                objsqlcmd.Parameters.AddWithValue("@pin", txtpin.Text)
                objsqlcmd.Parameters.AddWithValue("@country", txtcountry.Text)
                objsqlcmd.Parameters.AddWithValue("@panno", TXTPAN.Text)
                txtfamilyid.Text = objsqlcmd.ExecuteScalar().ToString

                If whichfrm = "" Then

                    MsgBox("Data added Sucessfully", MsgBoxStyle.Information)
                    Call AddDocmastRec()
                    Call bindgrid()
                ElseIf whichfrm = "opd" Then
                    ' For a caller from OPD, answering Yes copies the name and new id into the OPD
                    ' form and closes. Answering No prepares another new entry and refreshes the
                    ' grid.
                    Dim isback As Boolean = MsgBox("Data added Sucessfully Do you want to back?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    If isback = True Then
                        ' This relies on the OPD form being the active MDI child. If it is not,
                        ' the cast or member access throws, and the outer Catch shows the message.
                        DirectCast(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = txtfamilyname.Text
                        DirectCast(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = txtfamilyid.Text
                        Me.Close()
                    Else
                        Call AddDocmastRec()
                        Call bindgrid()
                    End If
                ElseIf whichfrm = "patientreg" Then
                    Dim isback As Boolean = MsgBox("Data added Sucessfully Do you want to back?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    If isback = True Then
                        ' Writes into the PatientReg form instance that the name PatientReg refers
                        ' to, not into a form passed in by the caller.
                        PatientReg.cmbfamilyname.Text = txtfamilyname.Text
                        PatientReg.txtfamilyid.Text = txtfamilyid.Text
                        Me.Close()
                    Else
                        Call AddDocmastRec()
                        Call bindgrid()
                    End If
                End If
                If editflag = True Then
                    editflag = False
                End If





            Else

                ' Updates every editable column of the row whose id is in the id box. The id box
                ' stays read-only from AddDocmastRec, so this is the id of the row last shown from
                ' the grid.
                strsql = "UPDATE [FamilyMast] SET [Name] = @name,[address] = @address,[city] = @city,[state] = @state,[contactno] = @contactno,[area] = @area,[pin] = @pin,[country] = @country,[panno] = @panno WHERE id = @id"
                objsqlcmd = New SqlCommand(strsql, objsqlhelper.con)
                objsqlcmd.Parameters.AddWithValue("@name", txtfamilyname.Text)
                objsqlcmd.Parameters.AddWithValue("@address", TXTADDRESS.Text)
                objsqlcmd.Parameters.AddWithValue("@city", cmbcitytownvillage.Text)
                objsqlcmd.Parameters.AddWithValue("@state", txtstate.Text)
                objsqlcmd.Parameters.AddWithValue("@contactno", txtcontact.Text)
                objsqlcmd.Parameters.AddWithValue("@area", txtarea.Text)
                objsqlcmd.Parameters.AddWithValue("@pin", txtpin.Text)
                objsqlcmd.Parameters.AddWithValue("@country", txtcountry.Text)
                objsqlcmd.Parameters.AddWithValue("@panno", TXTPAN.Text)
                objsqlcmd.Parameters.AddWithValue("@id", txtfamilyid.Text)
                objsqlcmd.ExecuteNonQuery()

                If whichfrm = "" Then
                    MsgBox("Data Updated Sucessfully", MsgBoxStyle.Information)
                    ' Copies the edited name onto linked patient rows before the panel is reset
                    ' for a new entry.
                    Call updateFamily()
                    Call AddDocmastRec()
                    Call bindgrid()
                Else
                    ' Any non-empty whichfrm takes this path; "patientreg" writes back to the patient
                    ' form and any other value to the OPD form.
                    ' Linked patients get the new family name whatever the user answers here.
                    Call updateFamily()
                    Dim isback As Boolean = MsgBox("Data Updated Sucessfully Do Want to Back to OPD", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    If isback = True And whichfrm = "patientreg" Then
                        PatientReg.cmbfamilyname.Text = txtfamilyname.Text
                        PatientReg.txtfamilyid.Text = txtfamilyid.Text
                        Me.Close()
                    ElseIf isback = True Then
                        DirectCast(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = txtfamilyname.Text
                        ' Blanking the box first makes setting the id always change the text, even
                        ' when the id is the same as before.
                        DirectCast(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = ""
                        DirectCast(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = txtfamilyid.Text
                        Me.Close()
                    End If
                End If
                If editflag = True Then
                    editflag = False
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub lblsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsave.Click
        Call Validatefun()

    End Sub
    ''' <summary>
    ''' Calls saverecord and swallows any exception it throws.
    ''' </summary>
    Public Sub savedata(ByVal isedit As Boolean)
        Try
            saverecord(isedit)
        Catch ex As Exception
        End Try
    End Sub
    Public Sub saverecord(ByVal isedit As Boolean)
    End Sub
    ''' <summary>
    ''' Copies grid cells by position, 0 to 9, into the controls. This follows the FamilyMast column
    ''' order from Select *: id, Name, address, city, state, contactno, area, pin, country, panno.
    ''' DBNull cells become "". An exception is logged to the file in the errorfile app setting, and
    ''' controls after the failing cell keep their old text.
    ''' </summary>
    Public Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtfamilyid.Text = dgvselrow.Cells(0).Value.ToString
            txtfamilyname.Text = dgvselrow.Cells(1).Value.ToString
            TXTADDRESS.Text = dgvselrow.Cells(2).Value.ToString
            cmbcitytownvillage.Text = dgvselrow.Cells(3).Value.ToString
            txtstate.Text = dgvselrow.Cells(4).Value.ToString
            txtcontact.Text = dgvselrow.Cells(5).Value.ToString
            txtarea.Text = dgvselrow.Cells(6).Value.ToString
            txtpin.Text = dgvselrow.Cells(7).Value.ToString
            txtcountry.Text = dgvselrow.Cells(8).Value.ToString
            TXTPAN.Text = dgvselrow.Cells(9).Value.ToString

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In FillRecToCtl Of" & "  " & "frmfamilymaster" & ":" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits a grid cell edit as soon as the cell turns dirty, instead of waiting for the
        ' cell to lose focus.
        Me.dgvviewall.EndEdit()

    End Sub

    ''' <summary>
    ''' Header rows (negative index) are ignored. When the grid has a selection, the entered row,
    ''' not the selection, is copied into the controls. The panel is then disabled except txtsearch,
    ''' so browsing rows leaves the form in read-only view until Edit or Add is used.
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Dim currentRowIndex As Integer
        currentRowIndex = e.RowIndex
        If currentRowIndex < 0 Then
            Exit Sub
        End If

        If Me.dgvviewall.SelectedRows.Count = 0 Then

        Else
            FillRecToCtl(Me.dgvviewall.Rows(e.RowIndex))
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Me.Panel1, "txtsearch")
        End If

    End Sub

    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        ' Stopping the timer keeps the selected record's id in the box. The label edit does not
        ' stop it, but ticks still skip while editflag is True.
        editflag = True
        Call editrecrods()
        Timer1.Enabled = False
        Me.checkaddednew()
    End Sub
    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click
        editflag = True
        Call editrecrods()
    End Sub
    ''' <summary>
    ''' Re-enables the panel for the record on screen. Callers set editflag before calling, and the
    ''' early exit for a blank id does not clear it. Failures are logged to the error file.
    ''' </summary>
    Public Sub editrecrods()
        Try
            Try
                If txtfamilyid.Text.Trim = "" Then
                    MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                    Exit Sub
                Else


                    objclscommonfun = New clscommonfun
                    objclscommonfun.MakectlEnable(Me.Panel1)
                End If
            Catch ex As Exception
                objsqlhelper.SaveTextToFile("Error In editrecrods Of" & "  " & "frmfamilymaster" & ":" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            End Try
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Call Deleterecords()
        Me.checkaddednew()

    End Sub
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Call Deleterecords()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes by id. CLng turns the id text into a number before it
    ''' goes into the SQL text, so non-numeric text throws and is logged. After a delete the panel
    ''' is reset to a new entry and the grid is reloaded. Linked PatientMast rows are not touched.
    ''' </summary>
    Public Sub Deleterecords()
        Try
            If Me.txtfamilyid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            Dim varcnf As Boolean
            varcnf = MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes
            If varcnf = True Then
                objsqlhelper.ExecuteNonQuery(gp.vellenix.Data.SqlHelper.strCon, "delete from FamilyMast where id=" & CLng(txtfamilyid.Text) & "", Nothing, Nothing)
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of" & "  " & "frmfamilymaster" & ":" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Each keystroke reruns the filtered grid query.
        SearchRecord()
    End Sub
    Public Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In SearchRecord Of" & "  " & "frmfamilymaster" & ":" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub
    Private Sub txtcontact_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontact.KeyPress
    End Sub

    Private Sub txtcontact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcontact.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim objrec As Object
        objrec = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select max(id) from FamilyMast")
        ' Each tick puts the current max(id) in the id box, without the + 1 that AddDocmastRec
        ' adds. Edit turns the timer off so a record being edited keeps its own id, and ticks leave
        ' the box alone while a selected or edited record is shown.
        If editflag = True OrElse txtfamilyname.Enabled = False Then
            Exit Sub
        End If
        Me.txtfamilyid.Text = objrec
    End Sub
    ''' <summary>
    ''' Loads suggestions from patientmast, not FamilyMast: distinct areas feed the area box's
    ''' autocomplete, and distinct towns feed the city combo. ds.Clear removes rows but keeps the
    ''' schema, so the second Fill adds its column to the same Tables(0). Reading each column by
    ''' name keeps each loop on the right values. Errors are swallowed and can leave a list half
    ''' filled.
    ''' </summary>
    Public Function checkaddednew()
        Try
            Dim adp As New SqlDataAdapter
            Dim strsql As String
            Dim ds As New DataSet
            adp = New SqlDataAdapter("Select distinct area from patientmast", objsqlhelper.con)
            ds.Clear()
            adp.Fill(ds)
            Me.txtarea.AutoCompleteCustomSource.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Me.txtarea.AutoCompleteCustomSource.Add(ds.Tables(0).Rows(i).Item("area").ToString)
            Next i

            ' For citytownvillage
            adp = New SqlDataAdapter("Select distinct Citytownvillage from patientmast", objsqlhelper.con)
            ds.Clear()
            adp.Fill(ds)
            Me.cmbcitytownvillage.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Me.cmbcitytownvillage.Items.Add(ds.Tables(0).Rows(i).Item("Citytownvillage").ToString)
            Next i


        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Each menu item forwards to the matching picture-box handler, so menu actions also start or
    ''' stop the timer and reload lists just as the buttons do.
    ''' </summary>
    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Try
            pboxadd_Click(e, e)
        Catch ex As Exception

        End Try
      
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            pboxsave_Click(e, e)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        Try
            pboxedit_Click(e, e)
        Catch ex As Exception

        End Try
     
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Try
            pboxdelete_Click(e, e)
        Catch ex As Exception

        End Try
     
    End Sub

    Private Sub txtfamilyname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfamilyname.Leave
        ' Converts the name to title case when the name box loses focus. For example, "ram KUMAR"
        ' becomes "Ram Kumar", because StrConv also lowercases the other letters.
        txtfamilyname.Text = StrConv(txtfamilyname.Text, VbStrConv.ProperCase)
    End Sub
    ''' <summary>
    ''' Propagates the family name to PatientMast rows that carry this family id. It runs the update
    ''' only when the lookup finds at least one row. The patient copy is trimmed, but the FamilyMast
    ''' value is saved untrimmed. It uses the shared connection, which Validatefun has opened, and
    ''' swallows all errors.
    ''' </summary>
    Public Sub updateFamily()
        Try
            Dim cmd As New SqlCommand
            Dim ad As New SqlDataAdapter
            Dim dsrec As New DataSet
            Dim strsql As String
            ad = New SqlDataAdapter("select Familyid from PatientMast where Familyid=@familyid", objsqlhelper.con)
            ad.SelectCommand.Parameters.AddWithValue("@familyid", txtfamilyid.Text)
            dsrec.Clear()
            ad.Fill(dsrec)
            If dsrec.Tables(0).Rows.Count > 0 Then
                strsql = "update PatientMast set Familyname=@familyname where Familyid=@familyid"
                cmd = New SqlCommand(strsql, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@familyname", txtfamilyname.Text.Trim)
                cmd.Parameters.AddWithValue("@familyid", txtfamilyid.Text)
                cmd.ExecuteNonQuery()
            End If
            ad.Dispose()
            dsrec.Dispose()


        Catch ex As Exception

        End Try


    End Sub
End Class
End Namespace
