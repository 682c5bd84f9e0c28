' Maintains the MedicineMast table through a Windows form. A grid lists the records and a panel of
' controls edits one record, with add, save, edit, delete, name search and a bulk Excel import.
' Selecting a grid row copies its cells into the panel controls by column position. Saving hands
' the panel to clscommonfun.InsertRecords, pushes the name and type into PrescriptionDetails and
' purchasemedicine, and may refresh a list on the active MDI child named by which. The editflag
' field carries add-versus-edit mode from the Edit buttons to the save path. Dosage remarks and
' special notes are stored in four language columns, and the language value in the setting table
' picks which column and font the combo boxes show.
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms
Imports gp.vellenix.Data
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports System.Data
Imports System.Security.Cryptography
Imports System.Configuration

Namespace gp
Public Class frmmedicinemaster
    ''' <summary>
    ''' Declared without a type, so calls on it bind late at run time. Each operation assigns a new
    ''' clscommonfun and sets it back to Nothing in its Finally block.
    ''' </summary>
    Dim objclscommonfun
    Private objsqlhelper As New SqlHelper() 'objsqlhelper object of class gp.vellenix.Data.sqlhelper
    ''' <summary>
    ''' True between an Edit click and the next add or successful save. callfun reads it to skip the
    ''' duplicate-name check and to pass edit mode to savedata.
    ''' </summary>
    Dim editflag As Boolean = False
    ''' <summary>
    ''' Second helper instance, used only by the Excel import, which opens and closes its connection
    ''' itself.
    ''' </summary>
    Dim sqlh As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Set by the opening form. After a successful save, "OPD" reloads the medicine list on the
    ''' active MDI child and "PURCHASE" calls its checkaddednew; any other value does neither.
    ''' </summary>
    Public which As String

    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub
    ''' <summary>
    ''' Toggles which arrow picture is shown and resizes to match while keeping the current width.
    ''' With the down arrow showing, the form becomes 611 high and Panel1 506; with the right arrow
    ''' showing, they become 510 and 395.
    ''' </summary>
    Sub Chamgeimg()
        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False
        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True
        End If
        If pboxrightarrow.Visible = False Then
            Dim shsizeup As New Size(Me.Size.Width, 611)
            Dim shsizedn As New Size(Me.Size.Width, 506)
            Panel1.Size = shsizedn
            Me.Size = shsizeup
        Else
            Dim shsizeup As New Size(Me.Size.Width, 510)
            Dim shsizedn As New Size(Me.Size.Width, 395)
            Panel1.Size = shsizedn
            Me.Size = shsizeup
        End If
    End Sub

    Private Sub frmmedicinemaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmmedicinemaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' KeyValue 27 is the Escape key.
            If e.KeyValue = 27 Then
                Me.Close()
            End If
            ' F2 runs the same save as the save picture, including the radio-button sync and the
            ' refresh in checkdrug.
            If e.KeyCode = Keys.F2 Then
                pboxsave_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the next id as one more than the scalar the query yields: a result of "41" gives 42,
    ''' and an empty-string result gives 1. Errors are logged to the file named by the errorfile app
    ''' setting and then rethrown to the caller.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim id As String = String.Empty
        Try
            id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, sql)
            If id = "" Then
                Return 1
            Else
                Return CInt(id) + 1
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function
    ''' <summary>
    ''' The drug combo must be filled before Listboxfile copies its items. An exception anywhere in
    ''' the outer block skips every later step and falls to clear1. So if hiding DosageRemarks
    ''' throws, the company, dosage, type and notes lists are not loaded either. The three columns
    ''' hidden below sit in their own Try, so a failure there is ignored.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            adddrug()
            clear1()
            dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.Purple
            dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.White
            dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            bindgrid()
            combofill()
            Listboxfile()
            clear1()
            Me.Icon = My.Resources.icon1
            txtmedicineid.Select()
            cmbdrug.Text = ""
            ' Columns exist only after bindgrid has set the DataSource, so hiding them must follow
            ' it. They are named in MedicineMast's spelling: Mono finds a grid column only in its
            ' own case.
            dgvviewall.Columns("DosageRemarks").Visible = False
            fillcmbcompany()
            filldosag()
            filltype()
            getnotes()
            Try
                dgvviewall.Columns("Instractiondrug").Visible = False
                dgvviewall.Columns("OpeningQT").Visible = False
                dgvviewall.Columns("ActionTime").Visible = False
            Catch ex As Exception

            End Try

            CLEAR()
            clear1()
            RadioButton2.Checked = True
            ' Done last so the proposed id survives CLEAR and clear1; clear1 blanks txtmedicineid.
            txtmedicineid.Text = Getid("select max(id) from MedicineMast")
        Catch ex As Exception
            clear1()
        End Try


    End Sub

    ''' <summary>
    ''' Copies the drug combo's items into the instruction list box one by one. The list box
    ''' therefore reflects cmbdrug only as of this call, and must run after adddrug or combofill.
    ''' </summary>
    Sub Listboxfile()
        Try
            lboxinsdrug.Items.Clear()
            For i = 0 To cmbdrug.Items.Count - 1
                lboxinsdrug.Items.Add(cmbdrug.Items(i))
            Next
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Listboxfile Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Empties the drug combo and reloads it from drugmast through adddrug.
    ''' </summary>
    Sub combofill()
        Try
            cmbdrug.Items.Clear()
            objclscommonfun = New clscommonfun()
            cmbdrug.Text = ""
            adddrug()
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' With no argument, loads every MedicineMast row, newest id first; otherwise loads only names
    ''' starting with strname. Single quotes are doubled, so a search for O'N becomes like 'O''N%'.
    ''' A % or _ typed by the user still acts as a LIKE wildcard. On failure the error is logged and
    ''' the grid keeps its previous rows.
    ''' </summary>
    Sub bindgrid(ByVal Optional strname As String = "")
        Dim dsgrid As New DataSet
        Try
            If strname = "" Then
                dsgrid = objsqlhelper.funselectstatement("Select * from MedicineMast order by id desc", "MedicineMast")
                dgvviewall.DataSource = dsgrid.Tables("MedicineMast").DefaultView
            Else
                dsgrid = objsqlhelper.funselectstatement("Select * from MedicineMast where name like '" & Replace(strname, "'", "''") & "%' order by id desc", "MedicineMast")
                dgvviewall.DataSource = dsgrid.Tables("MedicineMast").DefaultView

            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In bindgrid Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub

    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Prepares the panel for a new record. It locks the id box and proposes max(id)+1 from
    ''' MedicineMast, e.g. 42 when the largest id is 41. Unlike Getid, this method has no
    ''' empty-result branch, so a scalar that CInt cannot convert lands in the Catch and is only
    ''' logged. Edit mode is switched off here, so the next save inserts.
    ''' </summary>
    Sub AddDocmastRec()
        Try
            txtmedicineid.ReadOnly = True
            objclscommonfun = New clscommonfun()
            objclscommonfun.AddRecords(Panel1)
            Dim ano = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select max(id) from MedicineMast")
            If editflag = True Then
                editflag = False
            End If
            txtmedicineid.Text = CInt(ano) + 1
            txtmedicinename.Select()
            objclscommonfun.MakectlEnable(Panel1)
            ' These defaults match CLEAR and clear1: External, with RadioButton2 checked.
            txtinternalexternal.Text = "External"
            RadioButton2.Checked = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddDocmastRec Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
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

    ''' <summary>
    ''' The radio choice is copied into txtinternalexternal so the text box holds it when callfun
    ''' saves the panel. The save-label handler calls only callfun, so it skips both this sync and
    ''' the refresh in checkdrug.
    ''' </summary>
    Private Sub pboxsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsave.Click
        Try
            If RadioButton1.Checked = True Then
                txtinternalexternal.Text = "Internal"
            End If
            If RadioButton2.Checked = True Then
                txtinternalexternal.Text = "External"
            End If
        Catch ex As Exception

        End Try

        callfun()
        checkdrug()
    End Sub

    Private Sub lblsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsave.Click
        callfun()
    End Sub
    ''' <summary>
    ''' Validates a save and routes it. While the name box is disabled, the call returns silently,
    ''' so Save does nothing until the panel is enabled again. A name and a type are required. The
    ''' duplicate query matches on both name and type, so the same name under a different type is
    ''' allowed. Its result is acted on only when adding; an edit saves without the check. Errors
    ''' are logged and also shown.
    ''' </summary>
    Sub callfun()
        Try
            If txtmedicinename.Enabled = False Then
                Exit Sub
            End If
            If txtmedicinename.Text.Trim = "" Then
                MsgBox("Please enter medicine name", MsgBoxStyle.Information, "Save Data")
                txtmedicinename.Select()
                Exit Sub
            End If
            If cmbmedicinetype.Text.Trim = "" Then
                MsgBox("Please enter medicine type", MsgBoxStyle.Information, "Save Data")
                txtmedicinename.Select()
                Exit Sub
            End If

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select Name from MedicineMast where Name=@name and MedicineType=@type", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", txtmedicinename.Text)
            da.SelectCommand.Parameters.AddWithValue("@type", cmbmedicinetype.Text)
            ds.Clear()
            da.Fill(ds)
            If editflag = False Then
                If ds.Tables(0).Rows.Count > 0 Then
                    MsgBox("Name is already exist. Please enter other Medicine Name.", MsgBoxStyle.Information, "Save Data")
                    Exit Sub
                Else
                    savedata(False)

                End If
            Else
                savedata(True)
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In callfun Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            MsgBox("Unable to save record: " & ex.Message, MsgBoxStyle.Critical, "Save Data")
        End Try
    End Sub
    ''' <summary>
    ''' Any exception that reaches this level is discarded, so callfun's error message does not
    ''' appear for it.
    ''' </summary>
    Sub savedata(ByVal isedit As Boolean)
        Try
            saverecord(isedit)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the panel as a MedicineMast row through InsertRecords, with isedit selecting edit
    ''' mode. Only when that call returns True are linked rows updated, the caller's form refreshed,
    ''' the panel reset and editflag cleared. updatemedicines must run before AddDocmastRec, because
    ''' AddDocmastRec replaces txtmedicineid with the next id. The final AddDocmastRec runs whatever
    ''' InsertRecords returned, unless an exception intervenes.
    ''' </summary>
    Sub saverecord(ByVal isedit As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            txtmedicineid.Select()
            objclscommonfun = New clscommonfun()
            If objclscommonfun.InsertRecords(Panel1, "MedicineMast", isedit) = True Then
                Call updatemedicines()
                ' DirectCast fails unless the active MDI child is an OPD form. That failure is
                ' swallowed by the inner Try, after the save itself has already happened.
                If Me.which = "OPD" Then
                    Try
                        Dim da As New SqlClient.SqlDataAdapter
                        Dim ds As New DataSet
                        da = New SqlClient.SqlDataAdapter("select Name FROM medicinemast ORDER BY Name", objsqlhelper.con)
                        ds.Clear()
                        da.Fill(ds)
                        ' The list is rebuilt from every medicine name in name order, so a new or
                        ' renamed medicine appears in its sorted place.
                        DirectCast(MDIMain.ActiveMdiChild, OPD).cmbmedicinename.Items.Clear()

                        For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                            DirectCast(MDIMain.ActiveMdiChild, OPD).cmbmedicinename.Items.Add(ds.Tables(0).Rows(j).Item("name"))
                        Next

                    Catch ex As Exception

                    End Try

                ElseIf Me.which = "PURCHASE" Then
                    ' A failed cast here is not caught locally. It ends in the outer Catch, which
                    ' logs it and skips the panel reset below.
                    DirectCast(MDIMain.ActiveMdiChild, medicinepurchaseform).checkaddednew()


                End If

                Call AddDocmastRec()
                CLEAR()
                If editflag = True Then
                    editflag = False
                End If
            End If
            ' The cursor is restored here on success, and to Default in the Catch.
            Me.Cursor = Cursors.Arrow
            AddDocmastRec()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            objsqlhelper.SaveTextToFile("Error In saverecord Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Fills the notes combo with every special note, ordered by the English text. It shows the
    ''' column that matches the language setting and switches the combo to a matching font. A
    ''' language value other than the four handled leaves the combo's items and font untouched. The
    ''' setting is re-read for each comparison, so up to four queries run before a match.
    ''' </summary>
    Function getnotes()
        Try
            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = Nothing
            da = New SqlClient.SqlDataAdapter("Select * from specialnotes order by spenglish asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                cmbnotes.Font = New Font("Gujrati Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                cmbnotes.Items.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cmbnotes.Items.Add(ds.Tables(0).Rows(i).Item("spgujarati"))
                Next

            Else
                If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                    cmbnotes.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    cmbnotes.Items.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        cmbnotes.Items.Add(ds.Tables(0).Rows(i).Item("sphindi"))
                    Next

                Else
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        cmbnotes.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                        cmbnotes.Items.Clear()
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            cmbnotes.Items.Add(ds.Tables(0).Rows(i).Item("spenglish"))

                        Next
                    Else
                        If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                            cmbnotes.Font = New Font("Marathi-Saras", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                            cmbnotes.Items.Clear()
                            For i = 0 To ds.Tables(0).Rows.Count - 1
                                cmbnotes.Items.Add(ds.Tables(0).Rows(i).Item("spmarathi"))

                            Next
                        End If
                    End If

                End If
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Maps grid cells to controls by position, so it depends on the column order that Select *
    ''' returns from MedicineMast. The order is 0 id, 1 name, 2 drug, 4 internal/external, 5 type, 6
    ''' dosage, 7 dosage remark, 8 note, 9 duration, 10 company and 11 opening quantity. Cell 3 is
    ''' not put into the panel. Errors are logged and leave the remaining controls with their old
    ''' values.
    ''' </summary>
    Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtmedicineid.Text = dgvselrow.Cells(0).Value.ToString
            txtmedicinename.Text = dgvselrow.Cells(1).Value.ToString
            cmbdrug.Text = dgvselrow.Cells(2).Value.ToString
            ' The second If decides the radio state: "External" checks RadioButton2, and any other
            ' value, including "Internal", checks RadioButton1. Each change of check also runs the
            ' CheckedChanged handlers, which rewrite txtinternalexternal.
            txtinternalexternal.Text = dgvselrow.Cells(4).Value.ToString
            If txtinternalexternal.Text = "internal" Then
                RadioButton1.Checked = True
            Else
                RadioButton2.Checked = True
            End If
            If txtinternalexternal.Text = "External" Then
                RadioButton2.Checked = True
            Else
                RadioButton1.Checked = True
            End If

            cmbmedicinetype.Text = dgvselrow.Cells(5).Value
            cmbdosage.Text = dgvselrow.Cells(6).Value
            ' Stored remarks and notes may be in any of the four languages; these lookups convert
            ' them to the current display language.
            cmbdosageremarks.Text = Me.conv_dosageremark(dgvselrow.Cells(7).Value)
            cmbnotes.Text = Me.conv_notes(dgvselrow.Cells(8).Value)
            txtduration.Text = dgvselrow.Cells(9).Value.ToString
            txtcompnyname.Text = dgvselrow.Cells(10).Value.ToString
            txtopenstqty.Text = dgvselrow.Cells(11).Value.ToString

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In FillRecToCtl Of frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
    ''' <summary>
    ''' Finds the dosageremark row in which any of the four language columns equals s, and returns
    ''' that row's column for the current language. So a remark stored in English shows in Gujarati
    ''' when the setting is Gujarati. Quotes in s are doubled first because s is built into the SQL
    ''' text. With an unhandled language value, or on an exception, the function returns Nothing.
    ''' </summary>
    Function conv_dosageremark(ByVal s As String) As String
        Try
            s = Replace(s, "'", "''")
            Dim id As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select gujarati from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")

            Else
                If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                    id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select hindi from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")

                Else
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select english from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")

                    Else
                        If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                            id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select marathi from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")
                        End If
                    End If

                End If

            End If
            Return id
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Same lookup as conv_dosageremark, on the specialnotes table and its sp-prefixed language
    ''' columns.
    ''' </summary>
    Function conv_notes(ByVal s As String) As String
        Try
            s = Replace(s, "'", "''")
            Dim id As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spgujarati from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")

            Else
                If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                    id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select sphindi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")

                Else
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spenglish from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")

                    Else
                        If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                            id = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spmarathi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
                        End If
                    End If

                End If

            End If
            Return id
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' EndEdit commits the cell so the grid leaves its dirty state before the dosage remarks are
    ''' reloaded for the current dose and type.
    ''' </summary>
    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        Me.dgvviewall.EndEdit()
        getdosageremarks()
    End Sub
    ''' <summary>
    ''' Ignores header rows (negative index) and acts only when the grid has a selected row. It then
    ''' copies the row into the panel and calls MakectlDesable on Panel1 with "txtsearch".
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Try
            Dim irowindex As Integer = e.RowIndex
            If irowindex < 0 Then
                Exit Sub
            End If
            If dgvviewall.SelectedRows.Count <> 0 Then
                FillRecToCtl(dgvviewall.Rows(e.RowIndex))
                objclscommonfun = New clscommonfun()
                objclscommonfun.MakectlDesable(Panel1, "txtsearch")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        Try
            ' editflag is set before editrecrods checks for an id, so it stays True even when that
            ' check stops the edit.
            editflag = True
            editrecrods()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click
        Try
            editflag = True
            editrecrods()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires an id in the panel, normally from a selected row, and then passes Panel1 to
    ''' MakectlEnable so the record can be changed.
    ''' </summary>
    Sub editrecrods()
        Try
            If txtmedicineid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            objclscommonfun = New clscommonfun()
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Deleterecords()
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Deleterecords()
    End Sub
    ''' <summary>
    ''' Deletes by the id in the panel after a Yes confirmation. CInt makes a non-numeric id throw,
    ''' which is logged without deleting anything. After deleting, a new id is proposed, the grid is
    ''' reloaded without the search filter, and the fields are cleared.
    ''' </summary>
    Sub Deleterecords()
        Try
            If txtmedicineid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                objsqlhelper.ExecuteNonQuery(gp.vellenix.Data.SqlHelper.strCon, "delete from MedicineMast where id=" & CInt(txtmedicineid.Text) & "", Nothing, Nothing)
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
                CLEAR()
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    ''' <summary>
    ''' Every keystroke re-queries the database through bindgrid, using the search text as a name
    ''' prefix.
    ''' </summary>
    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        SearchRecord()
    End Sub
    Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In SearchRecord Of  frmmedicinemaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub txtpin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtopenstqty.KeyPress
    End Sub

    ''' <summary>
    ''' Limits the dosage drop-down to the doses defined for the chosen type. The autocomplete list
    ''' set by filldosag still offers every dose.
    ''' </summary>
    Private Sub cmbmedicinetype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicinetype.SelectedIndexChanged
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select distinct dose from dosageremark where type=@type", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@type", cmbmedicinetype.Text)
            da.Fill(ds)


            cmbdosage.Items.Clear()

            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbdosage.Items.Add(ds.Tables(0).Rows(i).Item("dose"))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Called after the picture-box save to reload the grid, the drug combo and the instruction
    ''' list. The connection is opened here if closed. Fill would manage that itself, but commands
    ''' run later on the same connection, as in updatemedicines, need it already open. Errors are
    ''' ignored.
    ''' </summary>
    Function checkdrug()
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("SELECT  name from drugmast", objsqlhelper.con)
            da.Fill(ds)

            bindgrid()
            combofill()
            Listboxfile()
            txtmedicineid.Select()
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Clears the medicine fields but keeps txtmedicineid; clear1 does the reverse, blanking the id
    ''' and leaving the name. The combos are reset by SelectedIndex here and by Text in clear1.
    ''' </summary>
    Function CLEAR()
        txtmedicinename.Text = ""
        cmbdrug.Text = ""
        lboxinsdrug.ClearSelected()
        cmbmedicinetype.SelectedIndex = -1
        cmbdosage.SelectedIndex = -1
        cmbdosageremarks.SelectedIndex = -1
        cmbnotes.Text = ""
        txtduration.Text = ""
        txtcompnyname.Text = ""
        txtopenstqty.Text = ""
        RadioButton2.Checked = True
        txtinternalexternal.Text = "External"
    End Function

    ''' <summary>
    ''' Uppercases each letter as it is typed, so company names are entered in capitals.
    ''' </summary>
    Private Sub txtcompnyname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcompnyname.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Shows ADDPBOX only when the typed text matches no name in VIEW_company; the view is queried
    ''' on every text change. If the view returns no rows, the loop does not run and ADDPBOX keeps
    ''' its previous visibility.
    ''' </summary>
    Private Sub txtcompnyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcompnyname.TextChanged
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = Nothing
            da = New SqlClient.SqlDataAdapter("SELECT  name from VIEW_company", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                If (txtcompnyname.Text = ds.Tables(0).Rows(i).Item("name")) Then
                    ADDPBOX.Visible = False
                    Exit For
                Else
                    ADDPBOX.Visible = True
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the company form's default instance ready for a new record, with the typed name
    ''' prefilled, and waits until it is closed.
    ''' </summary>
    Private Sub ADDPBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDPBOX.Click
        Try
            frmcompanymaster.AddDocmastRec()
            frmcompanymaster.txtcompnyname.Text = txtcompnyname.Text
            frmcompanymaster.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the remarks for the current dose (trimmed) and type, shown in the column and font
    ''' chosen by the language setting, as getnotes does for notes. An unhandled language leaves the
    ''' combo unchanged.
    ''' </summary>
    Function getdosageremarks()
        Try


            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = Nothing
            da = New SqlClient.SqlDataAdapter("Select * from dosageremark where DOSE=@dose and type = @type", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@dose", Trim(cmbdosage.Text))
            da.SelectCommand.Parameters.AddWithValue("@type", cmbmedicinetype.Text)
            ds.Clear()
            da.Fill(ds)
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                cmbdosageremarks.Font = New Font("Gujrati Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                cmbdosageremarks.Items.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cmbdosageremarks.Items.Add(ds.Tables(0).Rows(i).Item("gujarati"))

                Next
            Else
                If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                    cmbdosageremarks.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    cmbdosageremarks.Items.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        cmbdosageremarks.Items.Add(ds.Tables(0).Rows(i).Item("hindi"))
                    Next

                Else
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        cmbdosageremarks.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                        cmbdosageremarks.Items.Clear()
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            cmbdosageremarks.Items.Add(ds.Tables(0).Rows(i).Item("english"))

                        Next
                    Else
                        If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                            cmbdosageremarks.Font = New Font("Marathi-Saras", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                            cmbdosageremarks.Items.Clear()
                            For i = 0 To ds.Tables(0).Rows.Count - 1
                                cmbdosageremarks.Items.Add(ds.Tables(0).Rows(i).Item("marathi"))

                            Next
                        End If
                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Both radio handlers write txtinternalexternal from their own button's state. When the two
    ''' buttons are checked exclusively, the text ends the same whichever handler runs last.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            If RadioButton1.Checked = True Then
                txtinternalexternal.Text = "Internal"

            Else
                txtinternalexternal.Text = "External"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            If RadioButton2.Checked = True Then
                txtinternalexternal.Text = "External"

            Else
                txtinternalexternal.Text = "Internal"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Changing the dose reloads the remark choices for that dose and the current type.
    ''' </summary>
    Private Sub cmbdosage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdosage.SelectedIndexChanged
        getdosageremarks()
    End Sub

    ''' <summary>
    ''' Company suggestions come from CompMast, while txtcompnyname_TextChanged checks matches
    ''' against VIEW_company. Errors are shown in a message box.
    ''' </summary>
    Function fillcmbcompany()
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Try

            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = New SqlClient.SqlDataAdapter("Select name from CompMast", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            txtcompnyname.AutoCompleteCustomSource.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                txtcompnyname.AutoCompleteCustomSource.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
            txtcompnyname.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            txtcompnyname.AutoCompleteSource = AutoCompleteSource.CustomSource


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Function

    ''' <summary>
    ''' Opens the drug master modally, centred on this form.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try
            frmdrugmaster.StartPosition = FormStartPosition.CenterParent
            frmdrugmaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            Dosageremark_Master.which = "M"
            Dosageremark_Master.ShowDialog()
            Dosageremark_Master.StartPosition = FormStartPosition.CenterParent
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Autocomplete for the dosage combo covers every distinct dose of every type. The drop-down
    ''' items are instead set per type in cmbmedicinetype_SelectedIndexChanged.
    ''' </summary>
    Function filldosag()
        Try

            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = New SqlClient.SqlDataAdapter("Select distinct dose from dosageremark", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbdosage.AutoCompleteCustomSource.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbdosage.AutoCompleteCustomSource.Add(ds.Tables(0).Rows(i).Item("dose"))
            Next
            cmbdosage.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdosage.AutoCompleteSource = AutoCompleteSource.CustomSource

        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' The type list comes from the distinct types in dosageremark, so a type appears only once it
    ''' has at least one remark row.
    ''' </summary>
    Function filltype()
        Try

            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = New SqlClient.SqlDataAdapter("Select distinct type from dosageremark", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbmedicinetype.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicinetype.Items.Add(ds.Tables(0).Rows(i).Item("type"))
            Next

        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' Blanks the fields, including the id, and checks RadioButton2. If RadioButton2 was not
    ''' already checked, its CheckedChanged handler then sets txtinternalexternal to External.
    ''' </summary>
    Function clear1()

        txtcompnyname.Text = ""
        cmbdosage.Text = ""
        cmbdosageremarks.Text = ""
        txtduration.Text = ""
        txtmedicineid.Text = ""
        txtopenstqty.Text = ""
        cmbdrug.Text = ""
        cmbnotes.Text = ""
        cmbmedicinetype.Text = ""
        RadioButton2.Checked = True

    End Function


    ''' <summary>
    ''' Letters typed into the drug combo are uppercased; cmbdrug_Leave also uppercases pasted or
    ''' autocompleted text.
    ''' </summary>
    Private Sub cmbdrug_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbdrug.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub

    Private Sub cmbdrug_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdrug.Leave
        Try
            cmbdrug.Text = StrConv(cmbdrug.Text, VbStrConv.Uppercase)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Widens the drop-down to fit the widest item, measured in the combo's own font. It starts
    ''' from the current DropDownWidth, so the width only grows. An item that is not a String stops
    ''' the loop and is swallowed by the Catch.
    ''' </summary>
    Private Sub cmbdosageremarks_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdosageremarks.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)

            'Temp variable to keep track on maximum width.
            Dim maxWidth As Integer = senderComboBox.DropDownWidth


            'We will need a "Graphics" object for the "MesureString()" function.
            Dim CreateGraphics As Graphics = senderComboBox.CreateGraphics()

            'Apply the same font than the combobox items to graphics.
            Dim font As Font = senderComboBox.Font

            'Temp variable to store each combobox item width.
            Dim itemWidth As Integer

            ' Loop through every items in combobox.
            For Each obj As [String] In CType(sender, ComboBox).Items

                'Calculate the pixel width of the string using the combobox font.
                itemWidth = CInt(CreateGraphics.MeasureString(obj, font).Width)

                ' Adjust the maximum item width accordingly.
                If maxWidth < itemWidth Then
                    maxWidth = itemWidth
                End If

            Next

            ' Set new width according to longest item in combobox. 
            senderComboBox.DropDownWidth = maxWidth

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbdosageremarks_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdosageremarks.TextChanged

    End Sub
    ''' <summary>
    ''' Reloads the drug combo from drugmast; called at load and through combofill.
    ''' </summary>
    Function adddrug()
        Try

            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            da = New SqlClient.SqlDataAdapter("select name from drugmast", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbdrug.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbdrug.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next


        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' The menu items reuse the picture-box handlers, passing the event args as sender.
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

    Private Sub txtduration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtduration.TextChanged

    End Sub

    ''' <summary>
    ''' Imports rows from an Excel workbook through the Jet OLE DB provider. With HDR=Yes the first
    ''' row is read as column names, so Sheet1 must have headers A to L. IMEX=1 reads mixed-type
    ''' columns as text. Columns A to L go, in order, into ID, Name, Drug, Instractiondrug,
    ''' InternalExternal, MedicineType, Dosage, DosageRemarks, Duration, CompanyName, OpeningQT and
    ''' ActionTime. The ID comes from the sheet, not from Getid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim fpath As String
            Dim MyConnection As System.Data.OleDb.OleDbConnection
            Dim DtSet As System.Data.DataSet
            Dim MyCommand As System.Data.OleDb.OleDbDataAdapter
            Dim Sql As String
            Try
                ' ExecuteNonQuery needs an open connection, unlike Fill, so sqlh.con is opened
                ' before the insert loop. Finally closes it whether or not the import succeeds.
                If sqlh.con.State = ConnectionState.Closed Then
                    sqlh.con.Open()
                End If
            Catch esql As Exception
                MessageBox.Show(esql.Message)
            End Try
            Dim openFD As New Windows.Forms.OpenFileDialog
            With openFD
                ' The first filter entry offers .xls files, which the Excel 8.0 setting in the
                ' provider string reads.
                .Filter = "Excel files(*.xls)|*.xls|*.xlsx All files (*.*)|*.*"
                .FilterIndex = 1
                .Title = "Import data from Excel file"
            End With

            If openFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                fpath = openFD.FileName
                MyConnection = _
                New System.Data.OleDb.OleDbConnection _
                ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & fpath & ";Extended Properties=""Excel 8.0;HDR=Yes;IMEX=1;""")

                MyCommand = New System.Data.OleDb.OleDbDataAdapter _
                ("select A, B, C, D, E, F, G, H, I, J, K, L from [Sheet1$]", MyConnection)

                ' The loop below reads Tables(0), whatever name Fill gives the result table.
                MyCommand.TableMappings.Add("Table", "MedicineMast")
                DtSet = New System.Data.DataSet
                DtSet.Clear()
                MyCommand.Fill(DtSet, "A1")

                Dim cmd As New SqlClient.SqlCommand

                If DtSet.Tables(0).Rows.Count <> 0 Then
                    For i As Integer = 0 To DtSet.Tables(0).Rows.Count - 1
                        ' Each row runs as its own insert with no transaction. A failing row stops
                        ' the loop, while the rows already inserted stay.
                        Sql = "INSERT INTO [MedicineMast]([ID],[Name],[Drug],[Instractiondrug],[InternalExternal],[MedicineType],[Dosage],[DosageRemarks],[Duration],[CompanyName],[OpeningQT],[ActionTime])VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)"
                        cmd = New SqlClient.SqlCommand(Sql, sqlh.con)
                        For k As Integer = 0 To 11
                            ' Every cell is sent as a string; DBNull.ToString gives an empty
                            ' string, so blank cells arrive as empty strings.
                            cmd.Parameters.AddWithValue("@p" & k, DtSet.Tables(0).Rows(i).Item(k).ToString)
                        Next
                        cmd.ExecuteNonQuery()
                    Next
                    MessageBox.Show("Excel Imported Successfully")
                End If
                sqlh.con.Close()
                MyConnection.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlh.con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the special notes form without waiting for it to close.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Try
            Specialnotes_Master.Show()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same widening as cmbdosageremarks_DropDown but without a Try, so a failure while measuring
    ''' propagates out of the handler.
    ''' </summary>
    Private Sub cmbnotes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbnotes.DropDown
        Dim senderComboBox As ComboBox = CType(sender, ComboBox)

        'Temp variable to keep track on maximum width.
        Dim maxWidth As Integer = senderComboBox.DropDownWidth


        'We will need a "Graphics" object for the "MesureString()" function.
        Dim CreateGraphics As Graphics = senderComboBox.CreateGraphics()

        'Apply the same font than the combobox items to graphics.
        Dim font As Font = senderComboBox.Font

        'Temp variable to store each combobox item width.
        Dim itemWidth As Integer

        ' Loop through every items in combobox.
        For Each obj As [String] In CType(sender, ComboBox).Items

            'Calculate the pixel width of the string using the combobox font.
            itemWidth = CInt(CreateGraphics.MeasureString(obj, font).Width)

            ' Adjust the maximum item width accordingly.
            If maxWidth < itemWidth Then
                maxWidth = itemWidth
            End If

        Next

        ' Set new width according to longest item in combobox. 
        senderComboBox.DropDownWidth = maxWidth
    End Sub

    ''' <summary>
    ''' Letters are uppercased as typed, so names entered from the keyboard are saved in capitals.
    ''' </summary>
    Private Sub txtmedicinename_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmedicinename.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub
    ''' <summary>
    ''' Copies the panel's name and trimmed type onto existing rows that carry the panel id:
    ''' PrescriptionDetails rows by mid, purchasemedicine rows by medid. Each table is checked for a
    ''' match first and updated only if one exists. ExecuteNonQuery requires objsqlhelper.con to be
    ''' open already, while Fill opens and closes a closed connection itself. Errors show a message
    ''' box but do not undo the MedicineMast save.
    ''' </summary>
    Sub updatemedicines()
        Try
            Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter
            Dim ds As DataSet = New DataSet
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter("select mid from PrescriptionDetails where mid=@mid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@mid", txtmedicineid.Text)
            ds.Clear()
            da.Fill(ds)
            Dim updatequery As String
            If ds.Tables(0).Rows.Count > 0 Then
                updatequery = "update PrescriptionDetails set MedicineName=@name,[Type]=@type where mid=@mid"
                cmd = New SqlClient.SqlCommand(updatequery, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@name", txtmedicinename.Text)
                cmd.Parameters.AddWithValue("@type", cmbmedicinetype.Text.Trim)
                cmd.Parameters.AddWithValue("@mid", txtmedicineid.Text)
                cmd.ExecuteNonQuery()


            End If
            da = New SqlClient.SqlDataAdapter("select medid from purchasemedicine where medid=@medid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@medid", txtmedicineid.Text)
            ' ds.Clear removes the first query's rows. The second Fill goes into the same default
            ' table, so Tables(0) then holds only purchasemedicine matches.
            ds.Clear()
            da.Fill(ds)

            If ds.Tables(0).Rows.Count > 0 Then
                updatequery = "update purchasemedicine set medicinename=@name,[type]=@type where medid=@medid"
                cmd = New SqlClient.SqlCommand(updatequery, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@name", txtmedicinename.Text)
                cmd.Parameters.AddWithValue("@type", cmbmedicinetype.Text.Trim)
                cmd.Parameters.AddWithValue("@medid", txtmedicineid.Text)
                cmd.ExecuteNonQuery()


            End If



        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the full list; any text in txtsearch is not applied.
    ''' </summary>
    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Try
            bindgrid()
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
