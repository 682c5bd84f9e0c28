Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Math
Imports System.IO

Namespace gp
Partial Public Class frmprint
    Inherits Form

    ''' <summary>
    ''' All report selection runs when the viewer control loads. Label1, visitid, lbldoctorid and
    ''' reporttext must already hold their values by then. Because the method is Public, it can also
    ''' be called directly.
    ''' </summary>
    Public Sub CrystalReportViewer1_Load(sender As Object, e As EventArgs) Handles CrystalReportViewer1.Load
        ' ReadAllText replaces strdname with the whole text of the file, line breaks included,
        ' each time the file can be read. This method does not read strdname again after setting
        ' it, so nothing below depends on the read succeeding.
        Try
            ' strdname is read from ddnm.dg in the application folder. If the file is missing or
            ' unreadable, the error is ignored and strdname keeps its previous value.
            strdname = File.ReadAllText(Application.StartupPath & "\ddnm.dg")
        Catch ex As Exception
        End Try
        ' The three opening Try blocks are independent. A failure in one does not stop the next,
        ' so the report selection further down still runs when the file read, the connection open
        ' and the investigator fill have all failed.
        Try
            ' The shared connection from objsqlhelper is reused and opened only when its state is
            ' Closed. A connection in the Broken state is not Closed, so it is not reopened here.
            ' Errors are ignored at this point. SqlDataAdapter.Fill opens a closed connection
            ' itself for the length of each call, so a failed Open shows up later as a Fill error
            ' in the final Catch.
            myConnection = objsqlhelper.con
            ' A connection that is already Open passes straight through this test, so successive
            ' loads keep working on the same connection object that an earlier load opened.
            If myConnection.State = ConnectionState.Closed Then
                ' Any failure of Open, such as an unreachable server, is swallowed by the empty
                ' Catch below, and the method moves on to the investigator list.
                myConnection.Open()
            End If
        Catch ex As Exception
        End Try
        ' The investigator list is rebuilt on every load, before any branch runs, because the
        ' invest and investa5 branches read its text through @invest. The list is refilled and
        ' index 0 is selected each time, so a reload always returns to the first investigator,
        ' whatever was picked before.
        Try

            ' This adapter and DataSet are local and separate from the form's myDA and myDS, so
            ' building the list leaves the report tables untouched.
            Dim cmd As New SqlDataAdapter
            Dim dtst As New DataSet
            ' This fills the investigator list for this patient and visit. A non-numeric Label1 or
            ' visitid makes CInt throw, the empty Catch swallows it, and the list stays empty.
            cmd = New SqlDataAdapter("select distinct investigator from viewinvest where pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text), objsqlhelper.con)
            dtst.Clear()
            ' Fill without a table name stores the result in a table called "Table". That is why
            ' the rows are reached through Tables(0) and not by name.
            cmd.Fill(dtst)
            ' Clearing first stops names from piling up when the viewer loads again, for example
            ' when ButtonNoHeader calls this method directly after updating the header rows.
            cmbinvest.Items.Clear()
            ' With three rows the loop runs for i = 0, 1 and 2. With no rows the upper bound is -1
            ' and the body never runs.
            For i As Integer = 0 To dtst.Tables(0).Rows.Count - 1
                ' The query uses distinct, so each investigator name appears once in the combo, in
                ' the order the rows come back from the server.
                cmbinvest.Items.Add(dtst.Tables(0).Rows(i)("investigator"))
            Next
            ' With no investigator rows, setting index 0 throws ArgumentOutOfRangeException. The
            ' empty Catch hides it and the two Dispose calls are skipped. cmbinvest then has no
            ' items and no selection, and that is what the investigator parameter below reads.
            cmbinvest.SelectedIndex = 0
            ' These Dispose calls run only when at least one investigator was found, because an
            ' empty list throws on the line before.
            cmd.Dispose()
            dtst.Dispose()

        Catch ex As Exception
        End Try
        ' intext is the WHERE clause appended to every tempmedication and dischargemedication
        ' query below. When flage is True it is emptied, so every medication row prints. Otherwise
        ' it is read from settings only while it is still empty. Once a filter is stored, later
        ' loads reuse it without reading the setting again, so a changed setting has no effect
        ' while intext keeps its value.
        If flage = True Then
            ' Emptying intext also discards any filter stored by an earlier load, so a later load
            ' with flage False goes back to the setting table and maps the language value again.
            intext = ""
        ElseIf intext = "" Then
            ' This block has its own Try. If setting has no row with id 7,
            ' Rows(0) raises IndexOutOfRangeException. A DBNull language value fails the
            ' late-bound "=" against a string. Either way the message is shown, intext stays
            ' empty and the report below still loads.
            Try
            Dim cmd As New SqlDataAdapter
            Dim dtst As New DataSet
            ' Only the language column of setting row 7 is read, and its value is kept only
            ' through the intext mapping below. The language name that the receipt branches
            ' compare against is not assigned by this read.
            cmd = New SqlDataAdapter("select language from setting where id=7", objsqlhelper.con)
            dtst.Clear()
            ' Fill without a table name puts the single result set into Tables(0), the table that
            ' the comparisons below read.
            cmd.Fill(dtst)
            ' The language column maps to a filter. Empty or "External" gives " where
            ' ie='External'", "Internal" gives " where ie='Internal'", and "Both" gives no filter.
            ' Any other value leaves intext empty, so all rows print and the setting is read again
            ' on the next load. Each clause starts with a space because it is joined straight onto
            ' the table name. For example, "SELECT * FROM tempmedication" & " where ie='Internal'"
            ' becomes "SELECT * FROM tempmedication where ie='Internal'".
            If dtst.Tables(0).Rows(0)("language") = "" Then
                intext = " where ie='External'"
            ElseIf dtst.Tables(0).Rows(0)("language") = "Internal" Then
                intext = " where ie='Internal'"
            ElseIf dtst.Tables(0).Rows(0)("language") = "External" Then
                intext = " where ie='External'"
            ElseIf dtst.Tables(0).Rows(0)("language") = "Both" Then
                ' "Both" leaves intext empty, just as an unrecognised value does. With this
                ' setting every medication row prints, and row 7 is read again on each load.
                intext = ""
            End If
            ' These Dispose calls are skipped when a comparison throws, because the Catch below
            ' only shows the message.
            cmd.Dispose()
            dtst.Dispose()
            Catch ex As Exception
                ' The message does not end the load. The block below still runs with intext empty,
                ' so the medication tables are filled without a filter.
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' From here to the end everything shares one Try. The first failing query, CInt conversion
        ' or sub-report lookup ends the whole load and jumps to the message box.
        Try
            ' MyCommand and myDA are shared by every branch. The three parameters are attached
            ' once here and travel with every query below. Queries that do not name @uname,
            ' @refname or @invest leave them unused. Clearing first stops parameters left from a
            ' previous load from being added a second time under the same name, which SQL Server
            ' would reject as a duplicate variable.
            MyCommand.Parameters.Clear()
            ' AddWithValue types @uname from the string, so every header, header image and footer
            ' query compares username with the label text as it stands. An empty label selects
            ' only rows whose username equals an empty string.
            MyCommand.Parameters.AddWithValue("@uname", MDIMain.lbluname.Text)
            ' Appending "" turns a Nothing refname into an empty string. A parameter whose value
            ' is Nothing is not sent, so a query naming @refname would fail with a
            ' missing-parameter error. With an empty name, Refmast matches only a row whose Name
            ' is itself empty.
            MyCommand.Parameters.AddWithValue("@refname", refname & "")
            ' The investigator is read once, here, before any branch runs. The invest reports
            ' filter on whatever cmbinvest shows at this moment. After the fill above, that is the
            ' first investigator when the list is not empty, and an empty string when it is.
            MyCommand.Parameters.AddWithValue("@invest", cmbinvest.Text)
            ' reporttext selects the report. The keys are tested in separate If blocks rather than
            ' ElseIf, but every key is distinct, so at most one block runs. An unknown key loads
            ' nothing and leaves the viewer's previous report in place.
            If reporttext.Text = "case" Then
                ' MenuStrip1 is shown for the case paper, prescription and medicine bill layouts.
                ' It is hidden for bills, receipts, tests, procedures, follow-ups and
                ' appointments. Branches that do not set it keep the state left by the previous
                ' load.
                MenuStrip1.Visible = True
                ' Clear empties the rows of every table in myDS but keeps the tables and their
                ' columns. Without it, Fill would add this load's rows after the rows of the
                ' previous load, and the report would show both. Tables created by an earlier
                ' report type stay in the DataSet with no rows.
                myDS.Clear()
                ' The command is shared across branches, so its connection is set again before the
                ' first query of each one.
                MyCommand.Connection = myConnection
                ' Label1 holds the patient id, visitid the visit id and lbldoctorid the doctor id.
                ' Each goes through CInt before being placed in the SQL text. Non-numeric text
                ' throws InvalidCastException, which ends in the message box at the bottom.
                ' Decimal text is rounded to even, so "12.5" becomes 12 and "13.5" becomes 14.
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                ' CommandType is set to Text before every query in this method, so each string
                ' runs as SQL text and never as a stored procedure name.
                MyCommand.CommandType = CommandType.Text
                ' Assigning the same object again keeps myDA.SelectCommand on MyCommand. Fill runs
                ' whatever CommandText holds when Fill is called, so each new CommandText must be
                ' set before its Fill, as every step here does.
                myDA.SelectCommand = MyCommand
                ' The second argument of each Fill is the DataTable name. The report and its
                ' sub-reports bind to tables by name, so these names must keep matching the tables
                ' used in the report design.
                myDA.Fill(myDS, "PatientMast")
                ' For example, lbldoctorid text "7" gives "SELECT * FROM DoctMast where id=7". The
                ' DoctMast table then holds that one doctor, or no rows if no doctor has that id.
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                ' The visit row is found by its own id, so visitid text "42" gives "SELECT * FROM
                ' Visitdetails WHERE id = 42". The DataSet table for it is named "visitdetails" in
                ' lower case.
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                ' Vitals are matched by visitid, so every vitals row recorded for the visit goes
                ' into viewvitals, not only one.
                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                ' Apart from the intext clause, tempmedication is not filtered by patient or visit
                ' here. Every row in the table goes into the report.
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' With intext " where ie='Internal'", this fill runs "SELECT * FROM tempmedication
                ' where ie='Internal'", and rows marked External are left out of the report.
                myDA.Fill(myDS, "tempmedication")

                ' tempsp is read in full, with no patient or visit filter.
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                ' Header rows are chosen by page size and user name. This branch asks for the A4
                ' row. If the user has none, the reportheader table stays empty.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' These rows are read after any update made by ButtonNoHeader, so a reload started
                ' by that button already sees the disabled state and the new topm stored in
                ' reportheader. If the user has more than one A4 row, every one of them is loaded.
                myDA.Fill(myDS, "reportheader")
                ' Contact details for the referrer are matched by name through @refname, not by
                ' id.
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The SQL reads Refmast, but the rows go into a DataSet table named "RefMast", the
                ' spelling the report binds to. That table holds only Address, CityTownVillage and
                ' ContactNo.
                myDA.Fill(myDS, "RefMast")
                ' Only setting row 10 is loaded, into a table named setting, so the report sees a
                ' single setting row.
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                ' The header image and footer are chosen by user name only, with no page size, so
                ' the same rows serve the A4 and A5 layouts.
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The footer follows the same per-user rule as headerimg, with no page size, so
                ' one set of footer rows serves every layout of the user.
                myDA.Fill(myDS, "footer")
                ' This loads investigations for this patient and visit from all investigators. The
                ' invest branches narrow the same view to one investigator.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' With no investigations for this patient and visit, viewinvest stays empty, and
                ' the investcase sub-report receives a DataSet whose viewinvest table has no rows.
                myDA.Fill(myDS, "viewinvest")
                ' Each sub-report gets its data source separately. The names "investcase" and
                ' "submedi" must match sub-reports in the report design, or the call raises and
                ' the load ends in the Catch at the bottom. The whole DataSet is passed, and each
                ' section reads the tables it is bound to.
                rptcase.Subreports("investcase").SetDataSource(myDS)
                rptcase.Subreports("submedi").SetDataSource(myDS)
                ' The main report gets its source after both sub-reports. All three receive the
                ' same myDS object.
                rptcase.SetDataSource(myDS)
                ' The header is applied before RefreshReport so the refresh shows it. The A4
                ' branches mostly call setheader, the A5 ones setheader1, and the custom branches
                ' without header tables call setheader2 or setheader3.
                setheader(rptcase)
                CrystalReportViewer1.ReportSource = rptcase
                ' RefreshReport comes last in every branch, after all data sources are set, so the
                ' viewer renders the finished report.
                CrystalReportViewer1.RefreshReport()
            End If
            ' This loads the same rows as the case branch except the setting table, and renders
            ' rptcase6.
            If reporttext.Text = "casenew6" Then
                MenuStrip1.Visible = True
                ' Clear also empties any setting table created by an earlier case or casenew load.
                ' This branch does not refill it, so rptcase6 sees that table with no rows
                ' whenever it exists.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "RefMast")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' rptcase6 must also contain sub-reports named investcase and submedi. A missing
                ' name raises and skips the rest of the branch, RefreshReport included.
                rptcase6.Subreports("investcase").SetDataSource(myDS)
                rptcase6.Subreports("submedi").SetDataSource(myDS)
                rptcase6.SetDataSource(myDS)
                ' ButtonNoHeader has no "casenew6" key. Pressing it with this report stores the
                ' new header settings and refreshes the viewer, without calling this method to
                ' reload the data.
                setheader(rptcase6)
                CrystalReportViewer1.ReportSource = rptcase6
                CrystalReportViewer1.RefreshReport()
            End If
            ' This loads the same rows as the case branch, with setting loaded before the header
            ' rows, for rptcasenew.
            If reporttext.Text = "casenew" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "RefMast")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' ButtonNoHeader reaches this branch through its "casenew" key. It calls setheader
                ' on rptcasenew and then this method, which refills every table and calls
                ' setheader again before the refresh.
                rptcasenew.Subreports("investcase").SetDataSource(myDS)
                rptcasenew.Subreports("submedi").SetDataSource(myDS)
                rptcasenew.SetDataSource(myDS)
                setheader(rptcasenew)
                CrystalReportViewer1.ReportSource = rptcasenew
                CrystalReportViewer1.RefreshReport()
            End If
            'casenew report without header
            If reporttext.Text = "customcasenew" Then
                MenuStrip1.Visible = True
                ' Clear empties any reportheader, headerimg and footer tables left from earlier
                ' loads. This branch does not refill them, so they stay in myDS with no rows.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "RefMast")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' customrptcasenew is fed the same two sub-report names as the case layouts, so it
                ' must define both investcase and submedi.
                customrptcasenew.Subreports("investcase").SetDataSource(myDS)
                customrptcasenew.Subreports("submedi").SetDataSource(myDS)
                customrptcasenew.SetDataSource(myDS)
                ' setheader2 is the header call for the custom A4 layouts, here and in custompres.
                ' The custom A5 layouts, customcasenewA5 and custompresa5, call setheader3. No
                ' ButtonNoHeader key names a custom layout.
                setheader2(customrptcasenew)
                CrystalReportViewer1.ReportSource = customrptcasenew
                CrystalReportViewer1.RefreshReport()
            End If
            ' This is the A5 form of customcasenew. It loads no header tables and uses setheader3.
            If reporttext.Text = "customcasenewA5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "RefMast")
                ' Investigations are loaded for this A5 custom layout too, because it feeds the
                ' investcase sub-report just as the A4 case papers do.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                customrptcasenewA5.Subreports("investcase").SetDataSource(myDS)
                customrptcasenewA5.Subreports("submedi").SetDataSource(myDS)
                customrptcasenewA5.SetDataSource(myDS)
                ' setheader3 runs before ReportSource is set, as in the custom A4 branch. Both
                ' still come before RefreshReport.
                setheader3(customrptcasenewA5)
                CrystalReportViewer1.ReportSource = customrptcasenewA5
                CrystalReportViewer1.RefreshReport()
            End If
            ' This matches the case branch without the setting table, rendered with rptcasenew7.
            If reporttext.Text = "casenew7" Then
                MenuStrip1.Visible = True
                ' As in casenew6, a setting table left from an earlier load is emptied here and
                ' not refilled.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT Address,CityTownVillage,ContactNo FROM Refmast where Name=@refname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "RefMast")

                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                rptcasenew7.Subreports("investcase").SetDataSource(myDS)
                rptcasenew7.Subreports("submedi").SetDataSource(myDS)
                rptcasenew7.SetDataSource(myDS)
                ' No ButtonNoHeader key names casenew7, so the button's reload path never reaches
                ' this branch.
                setheader(rptcasenew7)
                CrystalReportViewer1.ReportSource = rptcasenew7
                CrystalReportViewer1.RefreshReport()
            End If

            ' A blank case paper loads patient, doctor, visit and header rows only. There are no
            ' vitals, medicines or investigations, so no sub-report sources are set.
            If reporttext.Text = "blankcase" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' The blank layout reads only the A4 header row. Tables such as tempmedication or
                ' viewvitals left from earlier loads remain in myDS, but they are empty after the
                ' Clear above.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")


                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rptblankcase.SetDataSource(myDS)
                ' ButtonNoHeader's "blankcase" key calls setheader on rptblankcase and then
                ' reloads through this method, which makes the same call again here.
                setheader(rptblankcase)
                CrystalReportViewer1.ReportSource = rptblankcase
                CrystalReportViewer1.RefreshReport()
            End If
            ' The A5 blank case paper loads the A5 header rows and calls setheader1.
            If reporttext.Text = "blankcasea5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' Apart from this page='A5' filter, the tables filled here match the blankcase
                ' branch one for one.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")


                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rptblankcaseA5.SetDataSource(myDS)
                setheader1(rptblankcaseA5)
                CrystalReportViewer1.ReportSource = rptblankcaseA5
                CrystalReportViewer1.RefreshReport()
            End If

            ' This matches the case branch without the Refmast rows, rendered with rptcase3.
            If reporttext.Text = "case3" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM viewvitals WHERE visitid = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")

                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' Unlike case, no RefMast rows are filled here, so a RefMast table created by an
                ' earlier load stays in myDS with no rows.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                rptcase3.Subreports("investcase").SetDataSource(myDS)
                rptcase3.Subreports("submedi").SetDataSource(myDS)
                rptcase3.SetDataSource(myDS)
                ' ButtonNoHeader's "case3" key calls setheader on rptcase3 before reloading
                ' through this method.
                setheader(rptcase3)
                CrystalReportViewer1.ReportSource = rptcase3
                CrystalReportViewer1.RefreshReport()
            End If
            ' The A5 case paper loads no vitals or Refmast, reads the A5 header rows and uses
            ' setheader1. ReportSource is assigned before setheader1 here, and both still come
            ' before RefreshReport.
            If reporttext.Text = "casea5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                ' The A5 case paper still applies intext, so the Internal/External choice holds
                ' for both page sizes.
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                rptcasea5.Subreports("investcase").SetDataSource(myDS)
                rptcasea5.Subreports("submedi").SetDataSource(myDS)
                rptcasea5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rptcasea5
                setheader1(rptcasea5)
                CrystalReportViewer1.RefreshReport()
            End If
            ' This loads the same rows as casea5, for frptcasea5.
            If reporttext.Text = "fcasea5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' frptcasea5 must define investcase and submedi like the other case layouts.
                ' ButtonNoHeader handles "fcasea5" with setheader1, the same call made here.
                frptcasea5.Subreports("investcase").SetDataSource(myDS)
                frptcasea5.Subreports("submedi").SetDataSource(myDS)
                frptcasea5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = frptcasea5
                setheader1(frptcasea5)
                CrystalReportViewer1.RefreshReport()
            End If
            ' This loads the same rows as the A5 case branches, but with the A4 header, and calls
            ' setheader on frptcasea4.
            If reporttext.Text = "fcasea4" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                frptcasea4.Subreports("investcase").SetDataSource(myDS)
                frptcasea4.Subreports("submedi").SetDataSource(myDS)
                frptcasea4.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = frptcasea4
                ' ButtonNoHeader has no "fcasea4" key. The button stores the header change and
                ' refreshes the viewer without reloading this report's data.
                setheader(frptcasea4)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The case bill loads no vitals or Refmast, reads the A4 header and renders rptcase1.
            If reporttext.Text = "casebill" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The investigation rows loaded here reach the investcase sub-report of rptcase1,
                ' so the bill lists every investigator's entries for the visit.
                myDA.Fill(myDS, "viewinvest")
                rptcase1.Subreports("investcase").SetDataSource(myDS)
                rptcase1.Subreports("submedi").SetDataSource(myDS)
                rptcase1.SetDataSource(myDS)
                ' ButtonNoHeader's "casebill" key targets rptcase1, the same object this branch
                ' renders.
                setheader(rptcase1)
                CrystalReportViewer1.ReportSource = rptcase1
                CrystalReportViewer1.RefreshReport()
            End If
            ' This is the A5 case bill, with the A5 header and setheader1 on rptcasea51.
            If reporttext.Text = "casebilla5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")


                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                rptcasea51.Subreports("investcase").SetDataSource(myDS)
                rptcasea51.Subreports("submedi").SetDataSource(myDS)
                rptcasea51.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rptcasea51
                ' ButtonNoHeader maps "casebilla5" to setheader1 on rptcasea51, the same pairing
                ' used here.
                setheader1(rptcasea51)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The prescription loads no investigations, so only submedi gets a sub-report source.
            If reporttext.Text = "pres" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' Medication rows come from tempmedication through the same intext filter as the
                ' case papers.
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rpt.Subreports("submedi").SetDataSource(myDS)
                rpt.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rpt
                ' ButtonNoHeader's "pres" key calls setheader on rpt, the object loaded here,
                ' before reloading.
                setheader(rpt)
                CrystalReportViewer1.RefreshReport()
            End If
            ' This is the A5 prescription, with the A5 header rows and setheader1.
            If reporttext.Text = "presa5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rpta5.Subreports("submedi").SetDataSource(myDS)
                rpta5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rpta5
                ' In ButtonNoHeader, "presa5" goes to setheader1 on rpta5, which matches this
                ' branch.
                setheader1(rpta5)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The custom A5 prescription loads no header, header image or footer rows. setheader3
            ' supplies the header.
            If reporttext.Text = "custompresa5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                ' The custom layouts still load setting row 10, even though they load no header
                ' rows.
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                customrpta5.Subreports("submedi").SetDataSource(myDS)
                customrpta5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = customrpta5
                ' Here setheader3 follows ReportSource, the reverse of customcasenewA5.
                ' RefreshReport still comes last.
                setheader3(customrpta5)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The custom A4 prescription also loads no header tables and uses setheader2.
            If reporttext.Text = "custompres" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                customrpt.Subreports("submedi").SetDataSource(myDS)
                customrpt.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = customrpt
                ' No ButtonNoHeader key names custompres or custompresa5, so the button stores its
                ' settings and refreshes these layouts without reloading them.
                setheader2(customrpt)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The simple A4 prescription loads the same rows as pres.
            If reporttext.Text = "pressimplea4" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rptpressimplea4.Subreports("submedi").SetDataSource(myDS)
                rptpressimplea4.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rptpressimplea4
                ' pressimplea4 has no ButtonNoHeader key either, so a button press does not call
                ' setheader on rptpressimplea4 again.
                setheader(rptpressimplea4)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The simple A5 prescription loads the same rows as presa5.
            If reporttext.Text = "pressimplea5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rptpressimplea5.Subreports("submedi").SetDataSource(myDS)
                rptpressimplea5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rptpressimplea5
                ' The A5 simple layout calls setheader1 after ReportSource, as presa5 does, and
                ' takes the A5 header rows loaded above.
                setheader1(rptpressimplea5)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The thermal prescription reads the A5 header rows but no header image or footer, and
            ' no header method is called.
            If reporttext.Text = "presthermalsimple" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                ' The A5 header rows are the only header data here. Nothing fills headerimg or
                ' footer, and any such tables from earlier loads are empty after the Clear.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                ' prescthermalsimple gets a source for the submedi sub-report and for the main
                ' report, and no other sub-report source.
                prescthermalsimple.Subreports("submedi").SetDataSource(myDS)
                prescthermalsimple.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = prescthermalsimple
                CrystalReportViewer1.RefreshReport()
            End If


            ' This loads the same rows as presthermalsimple, for prescthermal.
            If reporttext.Text = "presthermal" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                ' Only the report object differs from presthermalsimple, and prescthermal also
                ' needs a sub-report named submedi.
                prescthermal.Subreports("submedi").SetDataSource(myDS)
                prescthermal.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = prescthermal
                CrystalReportViewer1.RefreshReport()
            End If
            ' The prescription with bill loads the same rows as pres and renders rpt1.
            If reporttext.Text = "presbill" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rpt1.Subreports("submedi").SetDataSource(myDS)
                rpt1.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rpt1
                ' ButtonNoHeader's "presbill" key targets rpt1, the same object used here.
                setheader(rpt1)
                CrystalReportViewer1.RefreshReport()
            End If
            ' This is the A5 prescription with bill, using the A5 header and setheader1.
            If reporttext.Text = "presbilla5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM setting where id=10"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "setting")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                rpta51.Subreports("submedi").SetDataSource(myDS)
                rpta51.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = rpta51
                ' In ButtonNoHeader, "presbilla5" calls setheader1 on rpta51, which matches this
                ' branch.
                setheader1(rpta51)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The thermal prescription bill loads no setting table and calls no header method.
            If reporttext.Text = "presbillthermal" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                ' The thermal bill still reads the user's A5 header row, the same row that
                ' ButtonNoHeader updates for A5.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                ' No ButtonNoHeader key names a thermal layout, so the button only refreshes these
                ' without calling this method.
                prthermal.Subreports("submedi").SetDataSource(myDS)
                prthermal.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = prthermal
                CrystalReportViewer1.RefreshReport()
            End If
            'medicine bill formats
            If reporttext.Text = "medicinebilla4" Then
                ' The A4 medicine bill loads no tempsp or setting rows.
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' Medication for the A4 bill passes through intext, so only rows of the configured
                ' kind print.
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' medbilla4 gets a submedi source and a main source. No setting or tempsp table is
                ' filled for it.
                medbilla4.Subreports("submedi").SetDataSource(myDS)
                medbilla4.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = medbilla4
                ' ButtonNoHeader's "medicinebilla4" key calls setheader on medbilla4 before
                ' reloading.
                setheader(medbilla4)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The A5 medicine bill fills tempsp, which the A4 bill does not. Neither medicine bill
            ' loads setting.
            If reporttext.Text = "medicinebilla5" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' Unlike the A4 medicine bill, intext is not appended here. Every tempmedication
                ' row prints regardless of the Internal/External setting.
                MyCommand.CommandText = "SELECT * FROM tempmedication"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                medbilla5.Subreports("submedi").SetDataSource(myDS)
                medbilla5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = medbilla5
                ' ButtonNoHeader maps "medicinebilla5" to setheader1 on medbilla5 as well.
                setheader1(medbilla5)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The thermal medicine bill loads no header image, footer or setting rows and calls no
            ' header method.
            If reporttext.Text = "medicinebillthermal" Then
                MenuStrip1.Visible = True
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' As in the A5 medicine bill, intext is not appended, so every tempmedication row
                ' prints.
                MyCommand.CommandText = "SELECT * FROM tempmedication"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The A5 header row is the only header data given to medbillthermal.
                myDA.Fill(myDS, "reportheader")
                medbillthermal.Subreports("submedi").SetDataSource(myDS)
                medbillthermal.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = medbillthermal
                CrystalReportViewer1.RefreshReport()
            End If
            'medicine bill end

            If reporttext.Text = "vaccine" Then
                ' The vaccine report does not touch MenuStrip1, which keeps its previous state.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                ' This loads every vaccine record of the patient across all visits, not just this
                ' visit.
                MyCommand.CommandText = "SELECT * FROM vaccinedetails where patientid=" & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "vaccinedetails")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The vaccine report uses the user's A4 header row.
                myDA.Fill(myDS, "reportheader")

                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' The vaccine rows go to a sub-report named subvac, which vaccinerep must define.
                ' A missing name ends the load in the Catch.
                vaccinerep.Subreports("subvac").SetDataSource(myDS)
                vaccinerep.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = vaccinerep
                ' ButtonNoHeader's "vaccine" key calls setheader on vaccinerep before reloading.
                setheader(vaccinerep)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The inpatient report combines the admission row, medicines during the stay and
            ' discharge medicines. Both medicine tables are filtered by intext.
            If reporttext.Text = "inpatient" Then
                ' Neither this branch nor ipcasea4, discharge or familyreceipt sets MenuStrip1, so
                ' the menu keeps whatever state the previous load left.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")

                ' The admission row is matched on both patient and visit. With no such row the
                ' inpatient table is empty.
                MyCommand.CommandText = "SELECT * FROM inpatient where patientid=" & CInt(Label1.Text) & " and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "inpatient")

                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails where id=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' This table is named "Visitdetails" with a capital V, unlike the "visitdetails"
                ' used by the case and receipt branches. Any change must keep matching the report
                ' design.
                myDA.Fill(myDS, "Visitdetails")

                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                ' Discharge medication gets the same intext filter as tempmedication.
                MyCommand.CommandText = "SELECT * FROM dischargemedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "dischargemedication")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' Here the main data source is set before the two sub-reports. Both sub-report
                ' names must exist in the report design.
                inpatientreport.SetDataSource(myDS)
                ' The subopdmedicine and subdischargemedicine sub-reports both receive the whole
                ' myDS and read their own tables from it.
                inpatientreport.Subreports("subopdmedicine").SetDataSource(myDS)
                inpatientreport.Subreports("subdischargemedicine").SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = inpatientreport
                ' ButtonNoHeader's "inpatient" key calls setheader on inpatientreport before
                ' reloading.
                setheader(inpatientreport)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The inpatient case paper feeds no sub-reports; only the main report gets a data
            ' source.
            If reporttext.Text = "ipcasea4" Then
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")

                MyCommand.CommandText = "SELECT * FROM inpatient where patientid=" & CInt(Label1.Text) & " and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "inpatient")

                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails where id=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "Visitdetails")

                ' Compared with the inpatient branch, this adds vitals and drops
                ' dischargemedication.
                MyCommand.CommandText = "SELECT * FROM viewvitals where visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' Medication is filled last here. Tables are bound by name, so this late position
                ' changes nothing in the output.
                myDA.Fill(myDS, "tempmedication")
                iprptcase.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = iprptcase
                ' ButtonNoHeader's "ipcasea4" key calls setheader on iprptcase before reloading.
                setheader(iprptcase)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The discharge report adds tempsp to the inpatient rows and feeds both medicine
            ' sub-reports.
            If reporttext.Text = "discharge" Then
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")

                MyCommand.CommandText = "SELECT * FROM inpatient where patientid=" & CInt(Label1.Text) & " and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "inpatient")

                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails where id=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "Visitdetails")

                MyCommand.CommandText = "SELECT * FROM viewvitals where visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewvitals")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM tempmedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")
                MyCommand.CommandText = "SELECT * FROM dischargemedication" & intext
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' Discharge medicines pass through the same intext filter as tempmedication. For
                ' example, " where ie='External'" keeps only External rows in both tables.
                myDA.Fill(myDS, "dischargemedication")
                MyCommand.CommandText = "SELECT * FROM tempsp"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempsp")
                dischargerpt.SetDataSource(myDS)
                dischargerpt.Subreports("subopdmedicine").SetDataSource(myDS)
                dischargerpt.Subreports("subdischargemedicine").SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = dischargerpt
                ' In ButtonNoHeader, "discharge" calls setheader on dischargerpt too.
                setheader(dischargerpt)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The indoor bill loads no doctor rows. Receipts are matched by visit id.
            If reporttext.Text = "billa4" Then
                ' The indoor bill hides the menu, like the receipt, investigation, procedure and
                ' print branches.
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")

                ' The inpatient row is matched on both ids, as in the inpatient branch. With no
                ' admission row the table is empty.
                MyCommand.CommandText = "SELECT * FROM inpatient where patientid=" & CInt(Label1.Text) & " and visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "inpatient")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                ' Receipts are matched on visitid, so visitid text "42" loads every receipt of
                ' visit 42.
                MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "receiptdetails")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                indoorbilla4.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = indoorbilla4
                ' No ButtonNoHeader key names billa4, so the button does not reload the indoor
                ' bill.
                setheader(indoorbilla4)
                CrystalReportViewer1.RefreshReport()
            End If

            If reporttext.Text = "rec" Then
                ' language decides how visitid.Text is read. With "AFTER" it is a visit id: the
                ' visit details and every receipt of that visit are loaded. With "BEFORE" it is a
                ' receipt number and no visit details are loaded. Any other value skips both
                ' blocks, loads nothing and leaves the viewer showing its previous report.
                If language = "AFTER" Then
                    ' Both language paths hide the menu. Nothing in this method assigns language,
                    ' and the setting read near the top sets only intext.
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "visitdetails")
                    ' All doctors are loaded here, with no filter, unlike the case and
                    ' prescription branches, which load only the visit's doctor.
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    ' The AFTER path uses the user's A4 header row, and setheader is paired with
                    ' it below.
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    ' The currency table is read in full and holds a single selected column.
                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    recreport.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recreport
                    ' ButtonNoHeader's "rec" key calls setheader on recreport and then this
                    ' method. If language is neither AFTER nor BEFORE, that reload fills nothing,
                    ' and the button then shows recreport with whatever data it last received.
                    setheader(recreport)
                    CrystalReportViewer1.RefreshReport()
                ElseIf language = "BEFORE" Then
                    ' The BEFORE path reads no visit row, so the visitdetails table is left as the
                    ' Clear made it.
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    ' The BEFORE path also loads every doctor, with no filter.
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    ' Here the visitid text is used as a receipt number. For example, a visitid
                    ' text of "105" runs "SELECT * FROM receiptdetails where receiptno=105". The
                    ' visitdetails table is not filled in this path.
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where receiptno=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    recreport.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recreport
                    ' Both paths render recreport with setheader. They differ only in the visit
                    ' row and in how receiptdetails is matched.
                    setheader(recreport)
                    CrystalReportViewer1.RefreshReport()
                End If
            End If

            ' This is the A5 receipt. It uses the same AFTER/BEFORE split as rec, with the A5
            ' header rows and setheader1.
            If reporttext.Text = "reca5" Then
                ' The A5 receipt depends on the same language value as rec. A value that is
                ' neither AFTER nor BEFORE loads nothing here either.
                If language = "AFTER" Then
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "visitdetails")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    ' A5 header row for the A5 receipt. setheader1 below is paired with it.
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    recreporta5.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recreporta5
                    ' ButtonNoHeader's "reca5" key pairs setheader1 with recreporta5, as this
                    ' branch does.
                    setheader1(recreporta5)
                    CrystalReportViewer1.RefreshReport()
                ElseIf language = "BEFORE" Then
                    ' In the BEFORE path, visitid text is matched against receiptno, exactly as in
                    ' rec.
                    MenuStrip1.Visible = False

                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where receiptno=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    recreporta5.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recreporta5
                    setheader1(recreporta5)
                    CrystalReportViewer1.RefreshReport()
                End If
            End If
            'a8 page receipt
            If reporttext.Text = "receipta8" Then
                ' The A8 receipt follows the same AFTER and BEFORE split, but reads the A5 header
                ' row and calls setheader1, as the A5 receipt does.
                If language = "AFTER" Then
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "visitdetails")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    ReceiptA8Page.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = ReceiptA8Page
                    ' ButtonNoHeader's "receipta8" key also calls setheader1 on ReceiptA8Page.
                    setheader1(ReceiptA8Page)
                    CrystalReportViewer1.RefreshReport()
                ElseIf language = "BEFORE" Then
                    MenuStrip1.Visible = False

                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where receiptno=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "headerimg")

                    MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "footer")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    ReceiptA8Page.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = ReceiptA8Page
                    setheader1(ReceiptA8Page)
                    CrystalReportViewer1.RefreshReport()
                End If

            End If

            ' The thermal receipt loads no header image or footer and calls no header method.
            If reporttext.Text = "recthermal" Then
                ' The thermal receipt uses the same language split, with visitid read as a visit
                ' id or a receipt number.
                If language = "AFTER" Then
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "visitdetails")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    ' Only the A5 header row is given to the thermal receipt. No header image or
                    ' footer rows are filled.
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where visitid=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")

                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    ' No header method runs, and ButtonNoHeader has no recthermal key, so this
                    ' layout never receives a header call from these handlers.
                    recthermalrpt.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recthermalrpt
                    CrystalReportViewer1.RefreshReport()
                ElseIf language = "BEFORE" Then
                    MenuStrip1.Visible = False
                    myDS.Clear()
                    MyCommand.Connection = myConnection
                    MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "PatientMast")
                    MyCommand.CommandText = "SELECT * FROM DoctMast"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "DoctMast")
                    MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "reportheader")
                    MyCommand.CommandText = "SELECT * FROM receiptdetails where receiptno=" & CInt(visitid.Text)
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "receiptdetails")
                    MyCommand.CommandText = "SELECT currency FROM currency"
                    MyCommand.CommandType = CommandType.Text
                    myDA.SelectCommand = MyCommand
                    myDA.Fill(myDS, "currency")
                    recthermalrpt.SetDataSource(myDS)
                    CrystalReportViewer1.ReportSource = recthermalrpt
                    CrystalReportViewer1.RefreshReport()
                End If
            End If
            ' The investigation report shows the investigator picker. The rows are limited to the
            ' investigator read into @invest before the branches ran.
            If reporttext.Text = "invest" Then
                ' Label2 and cmbinvest are made visible only by the invest branches and are never
                ' hidden in this method. They stay visible if a later load picks a different
                ' report.
                Label2.Visible = True
                ' The picker is shown so that the investigator used for @invest is visible on
                ' screen.
                cmbinvest.Visible = True
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                ' With an empty @invest, only rows whose investigator is an empty string match.
                ' Rows must match patient, visit and investigator together.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text) & " and investigator=@invest"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")

                ' PatientMast is filled after the investigation rows. Tables are bound by name, so
                ' the fill order does not change what prints.
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")

                invreporta4.SetDataSource(myDS)
                ' The investigation rows reach a sub-report named invest, which invreporta4 must
                ' define.
                invreporta4.Subreports("invest").SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = invreporta4
                ' ButtonNoHeader's "invest" key calls setheader on invreporta4 before reloading.
                setheader(invreporta4)
                CrystalReportViewer1.RefreshReport()
            End If

            ' This is the A5 investigation report, with the same rows as invest plus setheader1.
            If reporttext.Text = "investa5" Then
                Label2.Visible = True
                cmbinvest.Visible = True
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                ' The same three-way match as invest, on patient, visit and investigator, applies
                ' to the A5 layout.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text) & " and investigator=@invest"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                ' Here the sub-report gets its source before the main report, the reverse of
                ' invest. Both receive myDS.
                invreporta5.Subreports("invest").SetDataSource(myDS)
                invreporta5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = invreporta5
                ' In ButtonNoHeader, "investa5" maps to setheader1 on invreporta5, matching this
                ' branch.
                setheader1(invreporta5)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The procedure report loads patient, visit, header and doctor rows, with no
            ' medicines.
            If reporttext.Text = "proc" Then
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")
                MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(visitid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "visitdetails")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.CommandText = "SELECT * FROM DoctMast where id=" & CInt(lbldoctorid.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' The doctor table is filled last and named "doctmast" in lower case, unlike
                ' "DoctMast" elsewhere. The doctor is still chosen by lbldoctorid, and the
                ' spelling must keep matching the procedure report design.
                myDA.Fill(myDS, "doctmast")
                procreport.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = procreport
                ' ButtonNoHeader's "proc" key calls setheader on procreport before reloading.
                setheader(procreport)
                CrystalReportViewer1.RefreshReport()
            End If

            ' The follow-up print reads the whole followprint table with no filter or header. Its
            ' current contents decide what prints.
            If reporttext.Text = "follow" Then
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM followprint"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' No patient, visit or user filter is applied, so every row in followprint at this
                ' moment prints.
                myDA.Fill(myDS, "followprint")
                floprint.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = floprint
                ' This branch calls no header method, but ButtonNoHeader's "follow" key calls
                ' setheader on floprint before reloading.
                CrystalReportViewer1.RefreshReport()
            End If

            ' The appointment print likewise reads the whole appointmentprint table with no
            ' header.
            If reporttext.Text = "appointment" Then
                MenuStrip1.Visible = False
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM appointmentprint"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                ' appointmentprint is read in full, so its current rows decide what prints.
                myDA.Fill(myDS, "appointmentprint")
                aptprint.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = aptprint
                ' As with follow, ButtonNoHeader calls setheader on aptprint for this key, which
                ' this branch itself never does.
                CrystalReportViewer1.RefreshReport()
            End If

            ' The custom receipt prints every row of tempreceipt with the A5 header and leaves
            ' MenuStrip1 unchanged.
            If reporttext.Text = "customreceipt" Then
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM tempreceipt"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempreceipt")
                ' The custom receipt reads the user's A5 header row, and setheader1 below is
                ' paired with it.
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                CustomRecRpt.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = CustomRecRpt
                ' In ButtonNoHeader, "customreceipt" also maps to setheader1 on CustomRecRpt.
                setheader1(CustomRecRpt)
                CrystalReportViewer1.RefreshReport()
            End If
            ' The family receipt reads only the tempreceipt row with id 1. Header rows are loaded,
            ' but no header method is called.
            If reporttext.Text = "familyreceipt" Then
                ' The family receipt leaves MenuStrip1 in its previous state, like customreceipt.
                myDS.Clear()
                MyCommand.Connection = myConnection
                MyCommand.CommandText = "SELECT * FROM tempreceipt where id=1"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempreceipt")
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                MyCommand.CommandText = "SELECT * FROM footer where username=@uname"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' ButtonNoHeader calls setheader1 on cashrece for this key, a call this branch
                ' does not make.
                cashrece.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = cashrece
                CrystalReportViewer1.RefreshReport()
            End If
            ' This leaves the shared command with no parameters for its next use. When an
            ' exception jumps to the Catch this line is skipped. The Clear at the start of the
            ' parameter block covers that on the next load.
            MyCommand.Parameters.Clear()
        Catch ex As Exception
            ' Any failure while loading a report ends here, and only its message is shown. Tables
            ' filled before the failure keep their rows. The viewer keeps whatever report source
            ' was assigned before the error.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
