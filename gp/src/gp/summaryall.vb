' Shows one patient's past visits, renders the selected visit as a Crystal report, and can copy
' parts of that visit into the active OPD child form. getdetail fills two parallel list boxes:
' ListBox1 holds visit dates for display, and ListBox2 holds the visit id at the same index.
' Selecting a date first runs fillprescription to rebuild the tempmedication and tempsp scratch
' tables for that visit. It then fills the shared myDS with many tables and binds it to rptcase
' and its subreports. The conv_ functions translate stored remarks and notes into the language
' returned by objsqlhelper.getdata from the setting query, using scalartext lookups. Button2
' copies the checked sections and the prescription rows into the OPD form and closes this form.
Option Explicit On

Imports gp.vellenix.Data
Imports System.Data.SqlClient

Imports WinMessage.AutoPopMessageBox
Imports WinMessage.Window
Namespace gp
Public Class summaryall
    ''' <summary>
    ''' Every query in the form runs on objsqlhelper.con, whether directly or through myConnection,
    ''' so that connection's open or closed state is shared by all methods here.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' The caller must set these before the form loads: Load copies them into the text boxes, and
    ''' sumpatientid is the parameter for every patient-scoped query.
    ''' </summary>
    Public sumpatientname, sumpatientid As String
    ''' <summary>
    ''' One report instance is reused for every selection; each selection only replaces its data
    ''' sources, and FormClosed disposes it.
    ''' </summary>
    Dim rptcase As New Casreportall
    Dim myConnection As SqlConnection
    ''' <summary>
    ''' MyCommand, myDA and myDS are shared across selections; MyCommand is reused for the whole
    ''' query chain, so parameters added once stay attached while its CommandText changes.
    ''' </summary>
    Dim MyCommand As New SqlCommand
    Dim myDA As New SqlDataAdapter
    Dim myDS As New DataSet
    ''' <summary>
    ''' Clears the dataset and the id list and disposes the viewer and the report; any exception
    ''' during teardown is ignored.
    ''' </summary>
    Private Sub summaryall_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            myDS.Clear()
            ListBox2.Items.Clear()
            CrystalReportViewer1.Dispose()
            rptcase.Dispose()
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form; the key test is the only action taken.
    ''' </summary>
    Private Sub summaryall_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clearing the report source first keeps the previous report from showing while the lists are
    ''' reloaded.
    ''' </summary>
    Private Sub summaryall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CrystalReportViewer1.ReportSource = Nothing
            myDS.Clear()
            txtpatientid.Text = sumpatientid
            txtpatientname.Text = sumpatientname
            ' getdetail must run before the index is set, because setting SelectedIndex raises
            ' SelectedIndexChanged, which reads both lists.
            getdetail()
            ' The visits come back newest id first, so index 0 builds the report for the latest
            ' visit; with no visits this line throws and the message box shows the error.
            ListBox1.SelectedIndex = 0
            ListBox1.Select()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ListBox1 is cleared here, and ListBox2 is cleared in FormClosed; both are appended in the
    ''' same loop, so their indexes line up.
    ''' </summary>
    Public Function getdetail()
        Try
            Dim dapat As New SqlDataAdapter
            Dim dset As New DataSet
            ' Ordering by id descending puts the most recent visit at index 0 of both lists.
            dapat = New SqlDataAdapter("select visitdate,id from visitdetails where patientid=@patientid order by id desc", objsqlhelper.con)
            dapat.SelectCommand.Parameters.AddWithValue("@patientid", sumpatientid)
            dset.Clear()
            dapat.Fill(dset)
            ListBox1.Items.Clear()
            ' Example: rows (id 12, date A) and (id 7, date B) give ListBox1 = [A, B] and ListBox2
            ' = [12, 7], so selecting B resolves to visit 7.
            For i = 0 To dset.Tables(0).Rows.Count - 1
                ListBox1.Items.Add(dset.Tables(0).Rows(i).Item("visitdate"))
                ListBox2.Items.Add(dset.Tables(0).Rows(i).Item("id"))
            Next
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' The order of steps matters: fillprescription rewrites tempmedication and tempsp before those
    ''' tables are read below, so the report shows that visit's medicines and special notes.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            myDS.Clear()
            If ListBox1.SelectedItem.ToString <> "" Then
                myConnection = objsqlhelper.con
                ' The shared connection is opened only when it is closed and is left open for the
                ' later queries and for fillprescription.
                If myConnection.State = ConnectionState.Closed Then myConnection.Open()
                Call fillprescription()
                myDS.Clear()
                MyCommand.Connection = myConnection
                ' Four parameters are bound once for the whole chain; queries that do not
                ' reference some of them still carry them, and @pid, @uname, @fromdate and
                ' @certdate stay available to every later CommandText.
                MyCommand.Parameters.Clear()
                MyCommand.Parameters.AddWithValue("@pid", sumpatientid)
                ' The report header row is chosen by the user name shown on the main MDI form.
                MyCommand.Parameters.AddWithValue("@uname", MDIMain.lbluname.Text)
                ' Both date parameters carry the selected visit date as text, matched against the
                ' referral and certificate date columns.
                MyCommand.Parameters.AddWithValue("@fromdate", ListBox1.SelectedItem.ToString)
                MyCommand.Parameters.AddWithValue("@certdate", CStr(ListBox1.SelectedItem))
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = @pid"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                ' The visit id comes from ListBox2 at the same index as the selected date and is
                ' concatenated into the SQL as an integer.
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(ListBox2.Items(ListBox1.SelectedIndex))
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")
                ' Vitals are filled into the same "visitdetails" table; with the adapter's default
                ' schema handling, the vitals columns are added to that table and their rows
                ' appended.
                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(ListBox2.Items(ListBox1.SelectedIndex))
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")
                ' Both scratch tables are read whole, because fillprescription has just rebuilt
                ' them for this visit only.
                MyCommand.CommandText = "SELECT * FROM tempmedication"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                ' Only the A4 header belonging to the current user is loaded.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(ListBox2.Items(ListBox1.SelectedIndex))
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "receiptdetails")
                ' Investigations are restricted by both patient and visit id.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=@pid and visitid=" & CInt(ListBox2.Items(ListBox1.SelectedIndex))
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' Referral certificates are matched by patient and by the visit date text, not by
                ' visit id.
                MyCommand.CommandText = "SELECT * FROM ViewReferCertificate WHERE pid=@pid and fromdate=@fromdate"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "ViewReferCertificate")

                ' Label4 shows the selected date here; Button2 later reuses Label4 to hold a
                ' quantity multiplier.
                Label4.Text = ListBox1.SelectedItem.ToString
                MyCommand.CommandText = "SELECT * FROM certificate WHERE pid=@pid and certificatedate=@certdate"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "certificate")

                MyCommand.CommandText = "SELECT * FROM certificate2 WHERE pid=@pid and cdate=@certdate"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "certificate2")

                ' Each subreport and the main report receive the whole dataset; the table names
                ' passed to Fill above are the names the report binds to.
                rptcase.Subreports("investcase").SetDataSource(myDS)
                rptcase.Subreports("submedi").SetDataSource(myDS)
                rptcase.Subreports("ViewReferCertificate").SetDataSource(myDS)
                rptcase.Subreports("certificate").SetDataSource(myDS)
                rptcase.Subreports("certificate2").SetDataSource(myDS)
                rptcase.SetDataSource(myDS)
                ' Reassigning the source and refreshing redraws the viewer with the newly filled
                ' data.
                CrystalReportViewer1.ReportSource = rptcase
                CrystalReportViewer1.RefreshReport()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The tempsp row with id 1 is blanked, every tempmedication row with id above 0 is deleted,
    ''' and the selected visit's prescription rows are copied in with their remarks and notes
    ''' translated; the special notes are written last. Exceptions are swallowed, so a failure
    ''' leaves the tables only partly rebuilt, and the caller still builds the report from them.
    ''' </summary>
    Public Function fillprescription()
        Try

            Dim dapat As New SqlClient.SqlDataAdapter
            Dim dset As New DataSet
            Dim com As New SqlClient.SqlCommand
            Dim sql As String
            ' The connection is opened here as well, because ExecuteNonQuery needs an open
            ' connection.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            sql = "update tempsp set spnotes='' where id=1"
            com = New SqlClient.SqlCommand(sql, objsqlhelper.con)
            com.ExecuteNonQuery()
            com = New SqlClient.SqlCommand("delete from tempmedication where id>0", objsqlhelper.con)
            com.ExecuteNonQuery()


            ' The visit id is read from ListBox2 at the selected index, the same way the report
            ' queries read it.
            dapat = New SqlDataAdapter("select * from prescriptiondetails where visitid=" + CInt(ListBox2.Items(ListBox1.SelectedIndex)).ToString, objsqlhelper.con)
            dset.Clear()
            dapat.Fill(dset)
            For i = 0 To dset.Tables(0).Rows.Count - 1

                sql = "INSERT INTO [tempmedication]([id],[dosageremarks],[mname],[dosage],[days],[total],[ie],[type],[language],[notes],[price],[drug],[purchaseprice],[difference])VALUES(@id,@dosageremarks,@mname,@dosage,@days,@total,@ie,@type,@language,@notes,@price,@drug,@purchaseprice,@difference)"

                com = New SqlClient.SqlCommand(sql, objsqlhelper.con)
                ' Rows are renumbered from 1 in the order the query returned them; for example,
                ' three prescription rows become ids 1, 2 and 3.
                com.Parameters.AddWithValue("@id", i + 1)
                ' Appending "" turns a Nothing result from the conversion into an empty string
                ' before it is bound.
                com.Parameters.AddWithValue("@dosageremarks", conv_dosageremark(dset.Tables(0).Rows(i).Item("dosageremarks").ToString) & "")
                com.Parameters.AddWithValue("@mname", dset.Tables(0).Rows(i).Item("medicinename") & "")
                com.Parameters.AddWithValue("@dosage", dset.Tables(0).Rows(i).Item("dosage") & "")
                com.Parameters.AddWithValue("@days", dset.Tables(0).Rows(i).Item("duration") & "")
                com.Parameters.AddWithValue("@total", dset.Tables(0).Rows(i).Item("total") & "")
                com.Parameters.AddWithValue("@ie", dset.Tables(0).Rows(i).Item("ie") & "")
                com.Parameters.AddWithValue("@type", dset.Tables(0).Rows(i).Item("type") & "")
                ' Every inserted row gets the same language value, read again from the setting
                ' query for each row.
                com.Parameters.AddWithValue("@language", objsqlhelper.getdata("select * from setting", "language", 0, 0) & "")
                com.Parameters.AddWithValue("@notes", conv_notes(dset.Tables(0).Rows(i).Item("notes").ToString) & "")
                com.Parameters.AddWithValue("@price", dset.Tables(0).Rows(i).Item("price") & "")
                com.Parameters.AddWithValue("@drug", dset.Tables(0).Rows(i).Item("drug") & "")
                com.Parameters.AddWithValue("@purchaseprice", dset.Tables(0).Rows(i).Item("purchaseamount") & "")
                com.Parameters.AddWithValue("@difference", dset.Tables(0).Rows(i).Item("difference") & "")
                com.ExecuteNonQuery()
            Next
            ' Special notes are taken from the first prescription row only; when the visit has no
            ' prescription rows, Rows(0) throws, and tempsp keeps the blank value written at the
            ' start.
            sql = "update tempsp set spnotes=@spnotes where id=1"
            com = New SqlClient.SqlCommand(sql, objsqlhelper.con)
            com.Parameters.AddWithValue("@spnotes", conv_SPNOTE(dset.Tables(0).Rows(0).Item("SpecialNotes").ToString) & "")
            com.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Function
    
    ''' <summary>
    ''' Finds the dosageremark row in which any of the four language columns equals s, and returns
    ''' that row's column for the configured language. An unmatched s gives "" from scalartext; a
    ''' language other than the four listed leaves ss as Nothing, which is returned. getdata runs
    ''' once for each branch tested.
    ''' </summary>
    Public Function conv_dosageremark(ByVal s As String) As String
        Try
            Dim ss As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                ss = scalartext("Select gujarati from dosageremark where english=@p0 or hindi=@p0 or gujarati=@p0 or marathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                ss = scalartext("Select hindi from dosageremark where english=@p0 or hindi=@p0 or gujarati=@p0 or marathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                ss = scalartext("Select english from dosageremark where english=@p0 or hindi=@p0 or gujarati=@p0 or marathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                ss = scalartext("Select marathi from dosageremark where english=@p0 or hindi=@p0 or gujarati=@p0 or marathi=@p0", s)

            End If
            Return ss
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Works like conv_dosageremark, using the sp-prefixed columns of specialnotes: any language
    ''' column may match, and the configured language's column is returned.
    ''' </summary>
    Public Function conv_notes(ByVal s As String) As String
        Try

            Dim ss As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                ss = scalartext("Select spgujarati from specialnotes where spenglish=@p0 or sphindi=@p0 or spgujarati=@p0 or spmarathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                ss = scalartext("Select sphindi from specialnotes where spenglish=@p0 or sphindi=@p0 or spgujarati=@p0 or spmarathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                ss = scalartext("Select spenglish from specialnotes where spenglish=@p0 or sphindi=@p0 or spgujarati=@p0 or spmarathi=@p0", s)
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                ss = scalartext("Select spmarathi from specialnotes where spenglish=@p0 or sphindi=@p0 or spgujarati=@p0 or spmarathi=@p0", s)

            End If
            Return ss
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Splits the stored notes on "|", translates each piece through the first specialnotes row
    ''' matching it in any language, and joins the results with " | ". Example with English
    ''' configured: "a|b" becomes "A | B" when both pieces match. Pieces are not trimmed, so a piece
    ''' with a leading space is looked up with that space.
    ''' </summary>
    Public Function conv_SPNOTE(ByVal spdata As String) As String
        Try

            Dim spno As String
            Dim name() As String
            name = spdata.Split("|"c)
            For i = 0 To name.Length - 1
                ' Only the first piece is tested for emptiness; when it is empty, no piece is
                ' looked up and Nothing is returned.
                If Not name(0).ToString = "" Then

                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                        ' In VB, an unassigned String (Nothing) compares equal to "", so the first
                        ' translation is stored without a separator; if that translation is "",
                        ' the next one also starts without a separator.
                        If spno = "" Then
                            spno = scalartext("select spgujarati from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        Else
                            spno = spno + " | " + scalartext("select spgujarati from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                        If spno = "" Then
                            spno = scalartext("select sphindi from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        Else
                            spno = spno + " | " + scalartext("select sphindi from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        End If
                    End If
                    ' Each language test is separate rather than ElseIf, but only one of them can
                    ' match a given setting value, so each piece is appended at most once.
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        If spno = "" Then
                            spno = scalartext("select spenglish from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        Else
                            spno = spno + " | " + scalartext("select spenglish from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                        If spno = "" Then
                            spno = scalartext("select spmarathi from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        Else
                            spno = spno + " | " + scalartext("select spmarathi from specialnotes where id=(select top 1 id FROM [specialnotes] where sphindi=@p0 or spgujarati=@p0 or spenglish=@p0 or spmarathi=@p0)", name(i).ToString)
                        End If
                    End If

                End If
            Next
            Return spno

        Catch ex As Exception
        End Try
    End Function

    Private Function scalartext(ByVal sql As String, ByVal ParamArray values() As Object) As String
        If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
        Using com As New SqlCommand(sql, objsqlhelper.con)
            For p As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & p.ToString, If(values(p), CObj(DBNull.Value)))
            Next
            Dim o As Object = com.ExecuteScalar()
            If o Is Nothing OrElse IsDBNull(o) Then Return ""
            Return o.ToString
        End Using
    End Function

    ''' <summary>
    ''' Reads the selected visit and writes each checked section into the active MDI child as an OPD
    ''' form; if the active child is not an OPD form, the cast throws and the error is shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim dapat As New SqlDataAdapter
            Dim dset As New DataSet
            dapat = New SqlDataAdapter("Select * from visitdetails where id=" + CInt(ListBox2.Items(ListBox1.SelectedIndex)).ToString, objsqlhelper.con)
            dapat.Fill(dset)
            If CheckBox2.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = dset.Tables(0).Rows(0).Item("Visitcomplaints")
            If CheckBox1.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = dset.Tables(0).Rows(0).Item("Visitpastmedicalhistory")
            If CheckBox5.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtfindings.Text = dset.Tables(0).Rows(0).Item("Visitfindings")
            If CheckBox4.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtinvistigation.Text = dset.Tables(0).Rows(0).Item("VisitInvistigation")
            If CheckBox8.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = dset.Tables(0).Rows(0).Item("VisitFianlDiagnosis")
            If CheckBox6.Checked = True Then CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = dset.Tables(0).Rows(0).Item("Visitremarks")
            ' Prescription rows are appended after the rows the OPD form already has: co starts at
            ' its precount and is stored back when the loop ends.
            If CheckBox7.Checked = True Then
                Dim dapat1 As New SqlDataAdapter
                Dim dset1 As New DataSet
                Dim co As Integer = 0
                dapat1 = New SqlDataAdapter("Select * from prescriptiondetails where visitid=" + CInt(ListBox2.Items(ListBox1.SelectedIndex)).ToString, objsqlhelper.con)
                dapat1.Fill(dset1)
                co = CType(MDIMain.ActiveMdiChild, OPD).precount
                For i = 0 To dset1.Tables(0).Rows.Count - 1
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows.Add()
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("medicinename").Value = dset1.Tables(0).Rows(i).Item("medicinename")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("mid").Value = dset1.Tables(0).Rows(i).Item("mid")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("type").Value = dset1.Tables(0).Rows(i).Item("type")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("drug").Value = dset1.Tables(0).Rows(i).Item("drug")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("dosage").Value = dset1.Tables(0).Rows(i).Item("dosage")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("duration").Value = dset1.Tables(0).Rows(i).Item("duration")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("Notes").Value = dset1.Tables(0).Rows(i).Item("Notes")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("total").Value = dset1.Tables(0).Rows(i).Item("total")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("ptype").Value = CType(MDIMain.ActiveMdiChild, OPD).TextBoxRxType.Text
                    ' Dosage remarks are converted, and the OPD remark list reloaded, only for
                    ' rows that have a dosage.
                    If Not dset1.Tables(0).Rows(i).Item("dosage") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("Dosageremarks").Value = conv_dosageremark(dset1.Tables(0).Rows(i).Item("dosageremarks"))
                        CType(MDIMain.ActiveMdiChild, OPD).getdosageremarks()
                    End If
                    ' The Notes cell set a few lines above is replaced by its translation when the
                    ' note is non-empty.
                    If Not dset1.Tables(0).Rows(i).Item("Notes") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("Notes").Value = conv_notes(dset1.Tables(0).Rows(i).Item("Notes"))
                        CType(MDIMain.ActiveMdiChild, OPD).getnotes()
                    End If
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("IE").Value = dset1.Tables(0).Rows(i).Item("Ie")
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("Id").Value = 0
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.NotifyCurrentCellDirty(True)
                    ' Special notes always come from the first prescription row, so each iteration
                    ' writes the same text.
                    CType(MDIMain.ActiveMdiChild, OPD).TextBox22.Text = Frmserarchpatient.SPNOTE(dset1.Tables(0).Rows(0).Item("specialnotes"))
                    CType(MDIMain.ActiveMdiChild, OPD).autocompletespecialnotes()
                    ' Label4 becomes the quantity multiplier: 1 when the matching dosageremark has
                    ' isone "true", otherwise value × duration. For example, value 2 and duration
                    ' 5 give 10, and a missing value gives Val("") = 0. If this block throws,
                    ' Label4 keeps its earlier text.
                    Try
                        Dim nm As String = dset1.Tables(0).Rows(i).Item("dosageremarks") & ""
                        If scalartext("Select isone from dosageremark where DOSE=@p0 and type=@p1 and (english=@p2 or hindi=@p2 or gujarati=@p2 or marathi=@p2)", dset1.Tables(0).Rows(i).Item("dosage").ToString, dset1.Tables(0).Rows(i).Item("type").ToString, nm) = "true" Then
                            Label4.Text = 1
                        Else
                            Label4.Text = Val(scalartext("Select value from dosageremark where DOSE=@p0 and type=@p1 and (english=@p2 or hindi=@p2 or gujarati=@p2 or marathi=@p2)", dset1.Tables(0).Rows(i).Item("dosage").ToString, dset1.Tables(0).Rows(i).Item("type").ToString, nm)) * Val(dset1.Tables(0).Rows(i).Item("duration"))
                        End If
                    Catch ex As Exception

                    End Try

                    ' Prices come from the latest purchase of the same medicine name and type
                    ' (highest medpurchaseid). MRP and purchase rate are multiplied by the
                    ' multiplier, and diff is their difference rounded to 2 places. Example: MRP
                    ' 3.5, rate 2 and multiplier 10 give 35, 20 and 15. With no purchase row, the
                    ' max is DBNull, the assignment to medid throws, and the price cells stay
                    ' empty while the loop continues.
                    Try
                        Dim df As New SqlDataAdapter
                        Dim di As New DataSet
                        Dim medid As Integer
                        df = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename=@medicinename and type=@type", objsqlhelper.con)
                        df.SelectCommand.Parameters.AddWithValue("@medicinename", dset1.Tables(0).Rows(i).Item("medicinename") & "")
                        df.SelectCommand.Parameters.AddWithValue("@type", dset1.Tables(0).Rows(i).Item("type") & "")
                        di.Clear()
                        df.Fill(di)
                        medid = di.Tables(0).Rows(0).Item("medpurchaseid")
                        df = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" + medid.ToString, objsqlhelper.con)
                        di.Clear()
                        df.Fill(di)
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("price").Value = di.Tables(0).Rows(0).Item("medmrp")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("purchaseamount").Value = di.Tables(0).Rows(0).Item("purchaserate")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("price").Value = CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("price").Value * CDbl(Label4.Text)
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("purchaseamount").Value = CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("purchaseamount").Value * CDbl(Label4.Text)
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("diff").Value = CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("price").Value - CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("purchaseamount").Value
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("diff").Value = Math.Round(CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(co).Cells("diff").Value, 2)
                        di.Dispose()
                        df.Dispose()
                    Catch ex As Exception

                    End Try

                    ' Advances to the next grid row, which matches the Rows.Add made at the top of
                    ' this iteration.
                    co = co + 1
                Next
                ' Storing the new count makes a later copy append after these rows, and
                ' totalamount recomputes the OPD totals that include them.
                CType(MDIMain.ActiveMdiChild, OPD).precount = co
                CType(MDIMain.ActiveMdiChild, OPD).totalamount()
            End If
            ' The form closes only after every checked section has been copied; an exception
            ' earlier skips the close and shows the message instead.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Passes this patient's id to the certificate list form and shows it modally, so this form
    ''' waits until that form closes.
    ''' </summary>
    Private Sub ButtonCertificate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCertificate.Click
        Try
            FormCertiicateList.pid = sumpatientid
            FormCertiicateList.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
