' Print menu handlers and save-and-print buttons of the OPD form, each sending one report for the
' current patient and visit straight to the printer. A doctor-linked print looks up the doctor id
' by the name in cmbdoctor, fills the label fields of a frmprint form, and sets reporttext to pick
' the report. It then calls that form's viewer load handler and prints one copy of the matching
' report object. The menu handlers build a fresh frmprint each time and dispose it. The ga4, ga5
' and ha5 buttons first store a prescription language in the setting table, reload
' language-dependent lists here and on frmmedicinemaster, and save or update the patient; only
' then do they print through the default frmprint instance. Two image handlers open the visit
' gallery or the image explorer once the visit id is found in visitdetails.
Imports System.Data.SqlClient
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the "case" report on rptcase. loadprintreportdata runs first, before the doctor
    ''' lookup, and the same order of steps is kept by the other menu prints that call it.
    ''' </summary>
    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Matches the doctor by the exact display text of cmbdoctor. The name goes in as a
            ' parameter, so a name containing a quote still matches.
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorid As Integer
            ds.Clear()
            da.Fill(ds)
            ' If no doctor has the name shown in cmbdoctor, Rows(0) throws. The catch then shows
            ' the error and nothing is printed. If several doctors share the name, the first
            ' row returned is used.
            doctorid = ds.Tables(0).Rows(0)("id")
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ' doctorid is an Integer assigned to a Text property, so VB converts it to its decimal
            ' string; for example, 7 becomes "7".
            ptrenew.lbldoctorid.Text = doctorid
            ' In each handler, the reporttext value and the report object printed two lines down
            ' go together: "case" with rptcase, "casea5" with rptcasea5, "invest" with
            ' invreporta4, and so on.
            ptrenew.reporttext.Text = "case"
            ' The viewer's load handler is called directly, with the event args passed as both
            ' arguments, and only after all the labels above have been set.
            ptrenew.CrystalReportViewer1_Load(e, e)
            ' Crystal Reports PrintToPrinter: one copy, not collated, with start and end page both
            ' 0, which prints every page.
            ptrenew.rptcase.PrintToPrinter(1, False, 0, 0)
            ' The form is never shown. It is disposed right after printing, so each click works on
            ' a fresh instance.
            ptrenew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the case print, using "casea5" and rptcasea5.
    ''' </summary>
    Private Sub PrintToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem2.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorid As Integer
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0)("id")
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.lbldoctorid.Text = doctorid
            ptrenew.reporttext.Text = "casea5"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.rptcasea5.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints "invest" on invreporta4. Unlike the case and prescription prints, it does not call
    ''' loadprintreportdata first. The inner catch shows errors; the outer try only receives an
    ''' exception from MessageBox.Show itself, and it drops that.
    ''' </summary>
    Private Sub PrintToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem3.Click
        Try
            Try
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                Dim doctorid As Integer
                ds.Clear()
                da.Fill(ds)
                doctorid = ds.Tables(0).Rows(0)("id")
                Dim ptrenew As New frmprint
                ptrenew.MdiParent = MDIMain
                ptrenew.Dock = DockStyle.Fill
                ptrenew.Label1.Text = txtpatientid.Text
                ptrenew.visitid.Text = txtvisitno.Text
                ptrenew.lbldoctorid.Text = doctorid
                ptrenew.reporttext.Text = "invest"
                ptrenew.CrystalReportViewer1_Load(e, e)
                ptrenew.invreporta4.PrintToPrinter(1, False, 0, 0)
                ptrenew.Dispose()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prints "investa5" on invreporta5, also without calling loadprintreportdata first.
    ''' </summary>
    Private Sub PrintToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem4.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorid As Integer
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0)("id")
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.lbldoctorid.Text = doctorid
            ptrenew.reporttext.Text = "investa5"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.invreporta5.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prescription print using "pres" and rpt, with the same steps as the case print.
    ''' </summary>
    Private Sub PrintToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem5.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorid As Integer
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0)("id")
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.lbldoctorid.Text = doctorid
            ptrenew.reporttext.Text = "pres"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.rpt.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints "presa5" on rpta5, the same report pair that the ga5 and ha5 buttons print after
    ''' saving.
    ''' </summary>
    Private Sub PrintToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem6.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctorid As Integer
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0)("id")
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.lbldoctorid.Text = doctorid
            ptrenew.reporttext.Text = "presa5"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.rpta5.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints "rec" on recreport. There is no doctor lookup and no lbldoctorid, so the print does
    ''' not depend on cmbdoctor. language is set to "AFTER" before the load call. Any exception is
    ''' dropped without a message.
    ''' </summary>
    Private Sub PrintToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem7.Click
        Try
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.reporttext.Text = "rec"
            ptrenew.language = "AFTER"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.recreport.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as the "rec" print, using "reca5" and recreporta5.
    ''' </summary>
    Private Sub PrintToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem8.Click
        Try
            Dim ptrenew As New frmprint
            ptrenew.MdiParent = MDIMain
            ptrenew.Dock = DockStyle.Fill
            ptrenew.Label1.Text = txtpatientid.Text
            ptrenew.visitid.Text = txtvisitno.Text
            ptrenew.reporttext.Text = "reca5"
            ptrenew.language = "AFTER"
            ptrenew.CrystalReportViewer1_Load(e, e)
            ptrenew.recreporta5.PrintToPrinter(1, False, 0, 0)
            ptrenew.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtunpaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtunpaid.TextChanged

    End Sub

    ''' <summary>
    ''' Opens a Gallary form for the visit in txtvisitno, but only when checkexist finds that id in
    ''' visitdetails; otherwise the click does nothing. Each click creates a new modeless MDI child
    ''' filling MDIMain, so several can be open at once. Errors are dropped silently.
    ''' </summary>
    Private Sub PictureBox13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Try
            Dim visitexists As Boolean
            visitexists = objsqlhelper.checkexist("id", "visitdetails", txtvisitno.Text)
            If visitexists = False Then
            Else
                Dim frm As New Gallary
                frm.MdiParent = MDIMain
                frm.Dock = DockStyle.Fill
                frm.vno = txtvisitno.Text
                frm.Show()

            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' The "Image" caption under the gallery icon opens the image explorer: the four pictures of the
    ''' saved visit with their descriptions, from a file or the camera.
    ''' </summary>
    Private Sub Label67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label67.Click
        Try
            ' Unlike the gallery, the explorer is opened modally through its default instance, so
            ' the OPD form waits until it closes. Nothing happens when the visit is not in
            ' visitdetails.
            If objsqlhelper.checkexist("id", "visitdetails", txtvisitno.Text) Then Imagexplorer.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Save-and-print with Gujarati. It stores Gujarati as the language in setting row 1, moves the
    ''' tick on MDIMain's language menu, reloads the language-dependent lists, saves the patient and
    ''' prints presa5 on rpta5. The language change and the reloads run before the save, so a failed
    ''' save still leaves the new language stored.
    ''' </summary>
    Private Sub ga5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ga5.Click
        Try
            Dim cmd As New SqlCommand
            Dim strSql As String
            ' update query
            strSql = "update setting set language='" & "Gujarati" & "' where id=1"
            cmd = New SqlCommand(strSql, objsqlhelper.con)
            ' The command uses objsqlhelper.con as it stands, with no Open call here. The
            ' connection must already be open, otherwise ExecuteNonQuery throws and the outer
            ' catch shows the message.
            cmd.ExecuteNonQuery()
            ' Exactly one of the four language menu items gets the tick image; the other three
            ' images are cleared.
            MDIMain.GujaratiToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = Nothing

            ' RefreshEdit reloads the grid's current cell value. After it, the autocomplete,
            ' dosage-remark and note lists are rebuilt following the language change.
            Me.dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            ' SPNOTE receives the current text of TextBox22, and its result replaces that text.
            Me.TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)

            ' The medicine master's lists are reloaded too and its three combo boxes emptied, so
            ' no earlier selection stays in them.
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                ' The three timers are switched off before the save, and this handler never turns
                ' them back on.
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim ds1 As New DataSet
                Dim da As SqlDataAdapter
                da = New SqlDataAdapter
                da = New SqlDataAdapter("select ID from Patientmast where ID=@id", objsqlhelper.con)
                ' The parameter is typed Int, so a non-numeric or empty patient id fails here. The
                ' outer catch shows that, and the save and the print below are skipped.
                da.SelectCommand.Parameters.Add("@id", SqlDbType.Int).Value = txtpatientid.Text
                ds1.Clear()
                da.Fill(ds1)
                Try
                    ' No matching row means a new patient. An exception from updatepatient1 or
                    ' updatepatient is passed on, so a failed update never saves a second patient.
                    If ds1.Tables(0).Rows(0)("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()
                    Else
                        SavePatient()
                    End If
                Catch ex As Exception When ds1.Tables(0).Rows.Count = 0
                    SavePatient()
                End Try
                ' chknewadded and viewunpaid run only after a successful save or update.
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' Exit Sub skips the print, so nothing is printed for a patient that was not
                ' stored.
                Exit Sub
            End Try
            'print
            Try
                ' This print follows the presa5 menu print, except that it uses the default
                ' frmprint instance, sets no MdiParent or Dock, and does not dispose it. The label
                ' values therefore stay on that instance afterwards.
                loadprintreportdata()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                Dim doctorid As Integer
                ds.Clear()
                da.Fill(ds)
                doctorid = ds.Tables(0).Rows(0)("id")
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctorid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "presa5"
                frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpta5.PrintToPrinter(1, False, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Catch ex As Exception
            ' Shows errors from the language update and the list reloads; the inner blocks show
            ' their own errors.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same save-and-print as ga5, also storing Gujarati, but it prints "pres" on rpt instead of
    ''' the presa5 pair.
    ''' </summary>
    Private Sub ga4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ga4.Click
        Try
            Dim cmd As New SqlCommand
            Dim strSql As String
            ' update query
            strSql = "update setting set language='" & "Gujarati" & "' where id=1"
            cmd = New SqlCommand(strSql, objsqlhelper.con)
            cmd.ExecuteNonQuery()
            MDIMain.GujaratiToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = Nothing

            Me.dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            Me.TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)

            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""

            Try
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim ds1 As New DataSet
                Dim da As SqlDataAdapter
                da = New SqlDataAdapter
                da = New SqlDataAdapter("select ID from Patientmast where ID=@id", objsqlhelper.con)
                da.SelectCommand.Parameters.Add("@id", SqlDbType.Int).Value = txtpatientid.Text
                ds1.Clear()
                da.Fill(ds1)
                Try
                    If ds1.Tables(0).Rows(0)("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()
                    Else
                        SavePatient()
                    End If
                Catch ex As Exception When ds1.Tables(0).Rows.Count = 0
                    SavePatient()
                End Try
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            'print
            Try
                loadprintreportdata()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                Dim doctorid As Integer
                ds.Clear()
                da.Fill(ds)
                doctorid = ds.Tables(0).Rows(0)("id")
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctorid
                frmprint.visitid.Text = txtvisitno.Text
                ' "pres" goes with rpt here, as in the PrintToolStripMenuItem5 print, while ga5
                ' and ha5 use "presa5" with rpta5.
                frmprint.reporttext.Text = "pres"
                frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpt.PrintToPrinter(1, False, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as ga5, but it stores and ticks Hindi; it then saves the patient and prints presa5 on
    ''' rpta5.
    ''' </summary>
    Private Sub ha5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ha5.Click
        Try
            Dim cmd As New SqlCommand
            Dim strSql As String
            ' update query
            strSql = "update setting set language='" & "Hindi" & "' where id=1"
            cmd = New SqlCommand(strSql, objsqlhelper.con)
            cmd.ExecuteNonQuery()

            ' Here the tick moves to Hindi, and the Gujarati item's image is cleared with the
            ' others.
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = My.Resources.tickmark
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = Nothing

            Me.dgvprescription.RefreshEdit()
            autocompletespecialnotes()
            getdosageremarks2()
            getnotes()
            Me.TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""

            Try
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim ds1 As New DataSet
                Dim da As SqlDataAdapter
                da = New SqlDataAdapter
                da = New SqlDataAdapter("select ID from Patientmast where ID=@id", objsqlhelper.con)
                da.SelectCommand.Parameters.Add("@id", SqlDbType.Int).Value = txtpatientid.Text
                ds1.Clear()
                da.Fill(ds1)
                Try
                    If ds1.Tables(0).Rows(0)("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()
                    Else
                        SavePatient()
                    End If
                Catch ex As Exception When ds1.Tables(0).Rows.Count = 0
                    SavePatient()
                End Try
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            'print
            Try
                loadprintreportdata()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                Dim doctorid As Integer
                ds.Clear()
                da.Fill(ds)
                doctorid = ds.Tables(0).Rows(0)("id")
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = doctorid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "presa5"
                frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpta5.PrintToPrinter(1, False, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            ' Shows errors from the language update and the list reloads. The save block and the
            ' print block each show their own errors, so a failure is reported once.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
