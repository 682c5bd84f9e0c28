Imports gp.vellenix.Data.SqlHelper
Imports System.Data.SqlClient
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one templateinvestigation row for each dgvinvest row, all under the name typed in
    ''' cmbtempinvest, then reloads cmbtempinvest with the distinct template names. Rows already
    ''' stored under that name are kept, so replacing a template goes through
    ''' updateinvestigatintemplate, which deletes first. With zero grid rows nothing is inserted,
    ''' but the list is still reloaded and the success message still shows.
    ''' </summary>
    Sub saveinvestigationtemplate()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Try
                For i = 0 To dgvinvest.RowCount - 1
                    sql = "insert into templateinvestigation (tempname,investigator,investigation,remark)values("
                    ' Each text value has its single quotes doubled, so O'Brien is written as
                    ' O''Brien inside the literal. Appending "" turns a Nothing cell value into an
                    ' empty string before Replace.
                    sql = sql & "'" & cmbtempinvest.Text.Replace("'", "''") & "'," & "'" & Replace(dgvinvest.Rows(i).Cells("invr").Value & "", "'", "''") & "','" & Replace(dgvinvest.Rows(i).Cells("inv").Value & "", "'", "''") & "','" & Replace(dgvinvest.Rows(i).Cells("rema").Value & "", "'", "''") & "')"

                    objsqlhelper.ExecuteNonQuery(strCon, sql, Nothing, Nothing)
                Next
                ' Reads the names back from the database rather than adding the typed name, so
                ' each name appears once however many rows it has. Fill opens objsqlhelper.con
                ' itself if it is closed and leaves its state as it found it.
                da = New SqlDataAdapter("select DISTINCT tempname from templateinvestigation", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                cmbtempinvest.Items.Clear()
                ' The empty entry stays at index 0, so saved template names start at index 1.
                cmbtempinvest.Items.Add("")
                For i = 0 To ds.Tables(0).Rows.Count - 1


                    cmbtempinvest.Items.Add(ds.Tables(0).Rows(i).Item("tempname"))
                Next

                MessageBox.Show("Template saved successfully")
            Catch ex As Exception
                ' An error in any insert stops the loop there. Rows inserted before it stay
                ' stored, the list is not reloaded, and only the error text is shown.
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Replaces a template by deleting every row stored under the current cmbtempinvest text and
    ''' then saving the grid again. The delete must come first, or the saved rows would sit beside
    ''' the old ones. If the delete throws, the save is skipped and no message is shown.
    ''' </summary>
    Sub updateinvestigatintemplate()
        Try
            ' Only the Closed state triggers Open. Any other state is left as it is.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()

            End If

            sql = "delete from templateinvestigation where tempname = '" & cmbtempinvest.Text.Replace("'", "''") & "'"
            objsqlhelper.ExecuteNonQuery(strCon, sql, Nothing, Nothing)
            saveinvestigationtemplate()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the investigator, investigation and remark fields back into the grid row at index
    ''' raw. If raw is outside the grid, the first assignment throws and no cell changes.
    ''' </summary>
    Private Sub Buttonupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonupdate.Click
        Try
            dgvinvest.Rows(raw).Cells(0).Value = cmbinvestigator.Text
            dgvinvest.Rows(raw).Cells(1).Value = cmbinvestigation.Text
            dgvinvest.Rows(raw).Cells(2).Value = TextBoxInvestRemark.Text


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Stages the visit's medication through loadprintreportdata, looks up the doctor id, and opens
    ''' frmprint inside MDIMain with the report key "presbill". Any failure ends the handler without
    ''' a message, and no form opens.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem.Click
        Try
            Try
                loadprintreportdata()
                Dim da As New SqlDataAdapter
                Dim doctid As Integer
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                ds.Clear()
                da.Fill(ds)
                ' Only the first matching doctmast row is used. If no doctor has the name shown in
                ' cmbdoctor, Rows(0) throws and nothing opens.
                doctid = ds.Tables(0).Rows(0).Item("id")

                Dim f As New frmprint
                f.MdiParent = MDIMain

                f.Dock = DockStyle.Fill
                f.Label1.Text = txtpatientid.Text
                ' The Integer doctid is converted to its decimal text when it is assigned to the
                ' label.
                f.lbldoctorid.Text = doctid
                f.visitid.Text = txtvisitno.Text
                ' The report key is the only value that differs from the A5 handler, which sends
                ' "presbilla5".
                f.reporttext.Text = "presbill"
                f.Show()
                ContextMenuStrip1.Close()

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the A4 view, but with the report key "presbilla5".
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctid = ds.Tables(0).Rows(0).Item("id")

            Dim f As New frmprint
            f.MdiParent = MDIMain

            f.Dock = DockStyle.Fill
            f.Label1.Text = txtpatientid.Text
            f.lbldoctorid.Text = doctid
            f.visitid.Text = txtvisitno.Text
            f.reporttext.Text = "presbilla5"
            f.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the A4 bill directly. frmprint is set up exactly as for the view, but it is never
    ''' shown, and it is disposed of after printing.
    ''' </summary>
    Private Sub PrintToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem9.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctid = ds.Tables(0).Rows(0).Item("id")

            Dim f As New frmprint
            f.MdiParent = MDIMain

            f.Dock = DockStyle.Fill
            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = doctid
            f.reporttext.Text = "presbill"
            ' The form is never shown here, so its viewer load handler is called directly, passing
            ' e as both arguments, before the report is printed.
            f.CrystalReportViewer1_Load(e, e)
            ' Prints one uncollated copy. A start and end page of 0 is the Crystal Reports form
            ' for printing all pages.
            f.rpt1.PrintToPrinter(1, False, 0, 0)
            f.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as the A4 print, but with the key "presbilla5" and the rpta51 report object.
    ''' </summary>
    Private Sub PrintToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem10.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctid = ds.Tables(0).Rows(0).Item("id")

            Dim f As New frmprint
            f.MdiParent = MDIMain

            f.Dock = DockStyle.Fill
            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = doctid
            f.reporttext.Text = "presbilla5"
            f.CrystalReportViewer1_Load(e, e)
            f.rpta51.PrintToPrinter(1, False, 0, 0)
            f.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the case bill view with the key "casebill". The staging and doctor lookup match the
    ''' other view handlers.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem1.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctid = ds.Tables(0).Rows(0).Item("id")

            Dim f As New frmprint
            f.MdiParent = MDIMain

            f.Dock = DockStyle.Fill
            f.Label1.Text = txtpatientid.Text
            f.lbldoctorid.Text = doctid
            f.visitid.Text = txtvisitno.Text
            f.reporttext.Text = "casebill"
            f.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Fills the print scratch tables for the current visit. It clears tempsp.spnotes, replaces
    ''' every tempmedication row with the OPD prescription rows of txtvisitno, and then sets spnotes
    ''' from the first of those rows. Each step has its own Try, so a failure in one still lets the
    ''' later steps run. SqlCommand.ExecuteNonQuery needs objsqlhelper.con to be open already.
    ''' </summary>
    Public Sub loadprintreportdata()
        Try
            Dim cmd As SqlCommand

            Dim sqlstr As String
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            cmd = New SqlCommand

            Try

                ' The clear runs first, so a visit with no prescription rows prints with empty
                ' notes. In that case Rows(0) further down throws, and this empty value stays.
                sqlstr = "update tempsp set spnotes='' where id=1"
                cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                cmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try
            Try
                ' The staged ids are always 1 to n, so id>0 removes every row left by the previous
                ' print.
                cmd = New SqlCommand("delete from tempmedication where id>0", objsqlhelper.con)
                cmd.ExecuteNonQuery()

                da = New SqlDataAdapter("select * from prescriptiondetails where prescriptiontype='OPD' and visitid=@visitid", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                ds.Clear()

                da.Fill(ds)
                ' r counts from zero and the id is r+1, so three prescription rows are staged as
                ' ids 1, 2 and 3.
                For r As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Dosage remarks and notes pass through conv_dosageremark and conv_notes. The
                    ' other columns go in as their string form. The language setting is read from
                    ' the setting table again for each row.
                    sqlstr = "INSERT INTO [tempmedication]([id],[dosageremarks],[mname],[dosage],[days],[total],[ie],[type],[language],[notes],[price],[drug],[purchaseprice],[difference])" _
                        & "VALUES(" & r + 1 & ",'" _
                        & conv_dosageremark(ds.Tables(0).Rows(r).Item("dosageremarks")) & "','" _
                        & ds.Tables(0).Rows(r).Item("medicinename") & "','" _
                        & ds.Tables(0).Rows(r).Item("dosage") & "','" _
                        & ds.Tables(0).Rows(r).Item("duration") & "','" _
                        & ds.Tables(0).Rows(r).Item("total") & "','" _
                        & ds.Tables(0).Rows(r).Item("ie") & "','" _
                        & ds.Tables(0).Rows(r).Item("type") & "','" _
                        & objsqlhelper.getdata("select * from setting", "language", 0, 0) & "','" _
                        & conv_notes(ds.Tables(0).Rows(r).Item("notes")) & "','" _
                        & ds.Tables(0).Rows(r).Item("price") & "','" _
                        & ds.Tables(0).Rows(r).Item("drug") & "','" _
                        & ds.Tables(0).Rows(r).Item("purchaseamount") & "','" _
                        & ds.Tables(0).Rows(r).Item("difference") & "')"

                    cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception

            End Try

            Try
                ' ds still holds this visit's OPD rows here. ToString turns a DBNull SpecialNotes
                ' into an empty string.
                sqlstr = "update tempsp set spnotes='" & conv_SPNOTE(ds.Tables(0).Rows(0).Item("SpecialNotes").ToString) & "' where id=1"
                cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                cmd.ExecuteNonQuery()
            Catch ex As Exception

            End Try

            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Does the same OPD staging as loadprintreportdata. It then also replaces every
    ''' dischargemedication row with the visit's DISCHARGE prescription rows, using the same column
    ''' mapping and ids 1 to n.
    ''' </summary>
    Public Sub loadprintdischargereportdata()
        Try
            Dim cmd As SqlCommand

            Dim sqlstr As String
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            cmd = New SqlCommand

            Try

                sqlstr = "update tempsp set spnotes='' where id=1"
                cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                cmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try
            Try
                cmd = New SqlCommand("delete from tempmedication where id>0", objsqlhelper.con)
                cmd.ExecuteNonQuery()

                da = New SqlDataAdapter("select * from prescriptiondetails where prescriptiontype='OPD' and visitid=@visitid", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                ds.Clear()

                da.Fill(ds)
                For r As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    sqlstr = "INSERT INTO [tempmedication]([id],[dosageremarks],[mname],[dosage],[days],[total],[ie],[type],[language],[notes],[price],[drug],[purchaseprice],[difference])" _
                        & "VALUES(" & r + 1 & ",'" _
                        & conv_dosageremark(ds.Tables(0).Rows(r).Item("dosageremarks")) & "','" _
                        & ds.Tables(0).Rows(r).Item("medicinename") & "','" _
                        & ds.Tables(0).Rows(r).Item("dosage") & "','" _
                        & ds.Tables(0).Rows(r).Item("duration") & "','" _
                        & ds.Tables(0).Rows(r).Item("total") & "','" _
                        & ds.Tables(0).Rows(r).Item("ie") & "','" _
                        & ds.Tables(0).Rows(r).Item("type") & "','" _
                        & objsqlhelper.getdata("select * from setting", "language", 0, 0) & "','" _
                        & conv_notes(ds.Tables(0).Rows(r).Item("notes")) & "','" _
                        & ds.Tables(0).Rows(r).Item("price") & "','" _
                        & ds.Tables(0).Rows(r).Item("drug") & "','" _
                        & ds.Tables(0).Rows(r).Item("purchaseamount") & "','" _
                        & ds.Tables(0).Rows(r).Item("difference") & "')"

                    cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception

            End Try


            Try
                cmd = New SqlCommand("delete from dischargemedication where id>0", objsqlhelper.con)
                cmd.ExecuteNonQuery()

                da = New SqlDataAdapter("select * from prescriptiondetails where prescriptiontype='DISCHARGE' and visitid=@visitid", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                ' Clearing ds drops the OPD rows, so the discharge rows fill an empty table.
                ds.Clear()

                da.Fill(ds)
                For r As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    sqlstr = "INSERT INTO [dischargemedication]([id],[dosageremarks],[mname],[dosage],[days],[total],[ie],[type],[language],[notes],[price],[drug],[purchaseprice],[difference])" _
                        & "VALUES(" & r + 1 & ",'" _
                        & conv_dosageremark(ds.Tables(0).Rows(r).Item("dosageremarks")) & "','" _
                        & ds.Tables(0).Rows(r).Item("medicinename") & "','" _
                        & ds.Tables(0).Rows(r).Item("dosage") & "','" _
                        & ds.Tables(0).Rows(r).Item("duration") & "','" _
                        & ds.Tables(0).Rows(r).Item("total") & "','" _
                        & ds.Tables(0).Rows(r).Item("ie") & "','" _
                        & ds.Tables(0).Rows(r).Item("type") & "','" _
                        & objsqlhelper.getdata("select * from setting", "language", 0, 0) & "','" _
                        & conv_notes(ds.Tables(0).Rows(r).Item("notes")) & "','" _
                        & ds.Tables(0).Rows(r).Item("price") & "','" _
                        & ds.Tables(0).Rows(r).Item("drug") & "','" _
                        & ds.Tables(0).Rows(r).Item("purchaseamount") & "','" _
                        & ds.Tables(0).Rows(r).Item("difference") & "')"

                    cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception

            End Try
            Try
                ' If the discharge fill succeeded, the notes come from the first DISCHARGE row,
                ' and with none they stay empty. If the discharge step failed before its clear, ds
                ' still holds the OPD rows and their first SpecialNotes is used.
                sqlstr = "update tempsp set spnotes='" & conv_SPNOTE(ds.Tables(0).Rows(0).Item("SpecialNotes").ToString) & "' where id=1"
                cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                cmd.ExecuteNonQuery()
            Catch ex As Exception

            End Try

            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the A5 case bill view with the key "casebilla5", by the same steps as the other view
    ''' handlers.
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem1.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctid = ds.Tables(0).Rows(0).Item("id")

            Dim f As New frmprint
            f.MdiParent = MDIMain

            f.Dock = DockStyle.Fill
            f.Label1.Text = txtpatientid.Text
            f.lbldoctorid.Text = doctid
            f.visitid.Text = txtvisitno.Text
            f.reporttext.Text = "casebilla5"
            f.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
