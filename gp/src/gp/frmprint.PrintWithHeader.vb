' Drives a Crystal Reports preview window. It fills a shared dataset with investigation rows and
' with the current user's header, header-image and footer rows, binds that dataset to an A4 or A5
' report, and sets page margins from the user's reportheader row. The menu handlers set the shared
' fields intext and flage, then rerun the viewer's load routine. The setheader family writes into
' the shared margins field pm and applies it to a report. ButtonHead enables the header for both
' page sizes and rebinds whichever report reporttext names. Most handlers swallow exceptions, so a
' failure leaves the viewer as far as it got.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace gp
Partial Public Class frmprint
    Inherits System.Windows.Forms.Form

    Private Sub InternalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternalToolStripMenuItem1.Click
        Try
            ' flage False marks a single-category view. The Both handler sets it True and clears
            ' intext instead.
            flage = False
            ' The leading space lets this WHERE clause be appended directly after a table or view
            ' name.
            intext = " Where ie='internal'"
            ' The fields are set before the load routine runs, so that routine sees the new
            ' filter. RefreshReport then redraws the viewer.
            Call CrystalReportViewer1_Load(e, e)
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ExternalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternalToolStripMenuItem.Click
        Try
            flage = False
            ' Same flow as the internal view, with the other ie value as the filter.
            intext = " Where ie='External'"
            Call CrystalReportViewer1_Load(e, e)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothToolStripMenuItem.Click
        Try
            ' An empty intext applies no ie filter, and flage True marks the combined view.
            flage = True
            intext = ""
            Call CrystalReportViewer1_Load(e, e)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A4 margin setup. It assigns no return value, so it returns Nothing and callers ignore the
    ''' result.
    ''' </summary>
    Function setheader(ByVal wrpt As ReportDocument)
        Try
            ' When the user's A4 header state is "disable", only the top margin comes from that
            ' user's A4 row. The other sides, and the top otherwise, keep the report's current margins.
            If objsqlhelper.getdata("Select state from reportheader where page='A4' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "state", 0, 0) = "disable" Then
                ' Crystal margins are in twips, 1440 per inch, so a stored topm of 1.5 becomes
                ' 2160. A non-numeric topm throws here, the catch swallows it, and the report
                ' keeps its old margins.
                pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where page='A4' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "topm", 0, 0) * 1440 'setting up the top margin 
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin

                ' ApplyPageMargins sets all four sides at once, which is why the unchanged sides
                ' are first copied from the report.
                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                ' Re-applies the report's own current margins, so an enabled header leaves the
                ' layout as designed.
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' A4 variant with no state check. Top, bottom and left come from the user's A4 row; right
    ''' stays as the report has it.
    ''' </summary>
    Function setheader2(ByVal wrpt As ReportDocument)
        Try

            ' For example, stored values of 1, 0.5 and 0.75 give 1440, 720 and 1080 twips.
            pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where page='A4' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "topm", 0, 0) * 1440
            pm.bottomMargin = objsqlhelper.getdata("Select bottomm from reportheader where page='A4' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "bottomm", 0, 0) * 1440
            pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
            pm.leftMargin = objsqlhelper.getdata("Select leftm from reportheader where page='A4' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "leftm", 0, 0) * 1440

            wrpt.PrintOptions.ApplyPageMargins(pm)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' A5 counterpart of setheader2. It reads the A5 row for top, bottom and left and keeps the
    ''' report's right margin.
    ''' </summary>
    Function setheader3(ByVal wrpt As ReportDocument)
        Try

            pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where page='A5' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "topm", 0, 0) * 1440
            pm.bottomMargin = objsqlhelper.getdata("Select bottomm from reportheader where page='A5' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "bottomm", 0, 0) * 1440
            pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
            pm.leftMargin = objsqlhelper.getdata("Select leftm from reportheader where page='A5' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "leftm", 0, 0) * 1440

            wrpt.PrintOptions.ApplyPageMargins(pm)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' A5 counterpart of setheader. Only the top margin changes, and only when the A5 state is
    ''' "disable".
    ''' </summary>
    Function setheader1(ByVal wrpt As ReportDocument)
        Try
            If objsqlhelper.getdata("Select state from reportheader where page='A5' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "state", 0, 0) = "disable" Then
                pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where page='A5' and username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", "topm", 0, 0) * 1440 'setting up the top margin 
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin

                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If
        Catch ex As Exception
        End Try
    End Function


    Private Sub cmbinvest_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvest.Leave

    End Sub

    ''' <summary>
    ''' Rebuilds the investigation report for the investigator just picked. The A5 and A4 branches
    ''' differ only in the header page size, the report object and the margin routine.
    ''' </summary>
    Private Sub cmbinvest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvest.SelectedIndexChanged
        Try
            If reporttext.Text = "investa5" Then
                ' The investigator picker is shown and the filter menu hidden while an
                ' investigation report is displayed.
                Label2.Visible = True
                cmbinvest.Visible = True
                MenuStrip1.Visible = False
                ' Clearing first stops rows from the previous investigator piling up in the shared
                ' dataset tables.
                myDS.Clear()
                ' Open failures are ignored here; a connection problem then surfaces from the Fill
                ' calls below and goes to the outer catch.
                Try
                    myConnection = objsqlhelper.con
                    If myConnection.State = ConnectionState.Closed Then
                        myConnection.Open()
                    End If

                Catch ex As Exception

                End Try
                MyCommand.Connection = myConnection

                MyCommand.Parameters.Clear()
                ' pid and visitid are built into the text through CInt, so non-numeric label text
                ' throws before any query runs. Only the investigator goes in as a parameter.
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text) & " and investigator=@investigator"
                MyCommand.Parameters.AddWithValue("@investigator", cmbinvest.Text)

                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                ' @investigator is removed before @username is added, so each query carries only
                ' the parameters it names.
                MyCommand.Parameters.Clear()
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@username"
                MyCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                ' @username stays on the command from the reportheader query and is reused for the
                ' header-image and footer queries. That is why Parameters is not cleared between
                ' these three fills.
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@username"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")
                MyCommand.CommandText = "SELECT * FROM footer where username=@username"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                ' Clearing after the last fill leaves the shared command empty for the next user
                ' of MyCommand.
                MyCommand.Parameters.Clear()


                ' The subreport named "invest" and the main report both read the same dataset, so
                ' every table must be filled before this point.
                invreporta5.Subreports("invest").SetDataSource(myDS)
                invreporta5.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = invreporta5

                ' Margins are applied after the report source is set, using the A5 header row.
                setheader1(invreporta5)
                CrystalReportViewer1.RefreshReport()

            End If

            ' A4 branch. It mirrors the A5 branch but reads the A4 header row and uses setheader.
            If reporttext.Text = "invest" Then
                Label2.Visible = True
                cmbinvest.Visible = True
                MenuStrip1.Visible = False
                myDS.Clear()
                Try
                    myConnection = objsqlhelper.con
                    If myConnection.State = ConnectionState.Closed Then
                        myConnection.Open()
                    End If

                Catch ex As Exception

                End Try
                MyCommand.Connection = myConnection

                MyCommand.Parameters.Clear()
                MyCommand.CommandText = "SELECT * FROM viewinvest WHERE pid=" & CInt(Label1.Text) & "and visitid=" & CInt(visitid.Text) & " and investigator=@investigator"
                MyCommand.Parameters.AddWithValue("@investigator", cmbinvest.Text)

                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "viewinvest")
                MyCommand.Parameters.Clear()
                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@username"
                MyCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")
                MyCommand.CommandText = "SELECT * FROM headerimg where username=@username"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")
                MyCommand.CommandText = "SELECT * FROM footer where username=@username"
                MyCommand.CommandType = CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")
                MyCommand.Parameters.Clear()


                ' Both the subreport and the main A4 report bind to the freshly filled dataset.
                invreporta4.Subreports("invest").SetDataSource(myDS)
                invreporta4.SetDataSource(myDS)
                CrystalReportViewer1.ReportSource = invreporta4

                setheader(invreporta4)
                CrystalReportViewer1.RefreshReport()

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Emails the report currently in the viewer.
    ''' </summary>
    Private Sub btnmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmail.Click
        Try
            ' The address must be non-empty and pass validateEmail; otherwise only the warning is
            ' shown.
            If Not (txtmail.Text = "" Or objsqlhelper.validateEmail(txtmail.Text) = False) Then
                ' Sends whatever report object the viewer holds, with a fixed subject line.
                objsqlhelper.mailreport(CrystalReportViewer1.ReportSource, "Patient Report", txtmail.Text, 22)
            Else
                MsgBox("Please check email address")
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns the printed header back on for the current user and rebuilds the report being viewed.
    ''' </summary>
    Private Sub ButtonHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHead.Click
        Try
            Dim CMD As SqlCommand = New SqlCommand()
            Dim sqlquery As String
            ' The shared connection is opened here because ExecuteNonQuery, unlike Fill, needs an
            ' already open connection.
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If


            ' Setting state to 'enable' for both A4 and A5 makes setheader and setheader1 take
            ' their Else branch, so reports keep their designed margins.
            sqlquery = "update reportheader set state='enable' where page='A4' and username=@username"
            ' This replaces the command created above, on the same shared connection just opened.
            CMD = New SqlCommand(sqlquery, objsqlhelper.con)
            CMD.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            CMD.ExecuteNonQuery()
            sqlquery = "update reportheader set state='enable' where page='A5' and username=@username"
            CMD = New SqlCommand(sqlquery, objsqlhelper.con)
            CMD.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            CMD.ExecuteNonQuery()


            ' The keys are distinct strings, so at most one of these independent checks matches.
            ' An unknown key only refreshes the current report.
            If reporttext.Text = "case" Then
                ' Each branch applies margins, reruns the load routine and then sets the viewer's
                ' source to that report object.
                setheader(rptcase)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcase
            End If
            If reporttext.Text = "casenew" Then
                setheader(rptcasenew)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcasenew
            End If
            If reporttext.Text = "blankcase" Then
                setheader(rptblankcase)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptblankcase
            End If
            If reporttext.Text = "blankcasea5" Then
                ' Keys ending in a5 use setheader1, which reads the A5 header row. A4 reports use
                ' setheader.
                setheader1(rptblankcaseA5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptblankcaseA5
            End If
            If reporttext.Text = "case3" Then
                setheader(rptcase3)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcase3
            End If

            If reporttext.Text = "casea5" Then
                setheader1(rptcasea5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcasea5
            End If
            If reporttext.Text = "fcasea5" Then
                setheader1(frptcasea5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = frptcasea5
            End If
            If reporttext.Text = "fcasea4" Then
                setheader(frptcasea4)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = frptcasea4
            End If

            If reporttext.Text = "casebill" Then
                setheader(rptcase1)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcase1
            End If
            If reporttext.Text = "casebilla5" Then
                setheader1(rptcasea51)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rptcasea51
            End If
            If reporttext.Text = "pres" Then
                setheader(rpt)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rpt
            End If
            If reporttext.Text = "presa5" Then
                setheader1(rpta5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rpta5
            End If
            If reporttext.Text = "presbill" Then
                setheader(rpt1)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rpt1
            End If
            If reporttext.Text = "presbilla5" Then
                setheader1(rpta51)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = rpta51
            End If
            If reporttext.Text = "medicinebilla4" Then
                setheader(medbilla4)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = medbilla4
            End If
            If reporttext.Text = "medicinebilla5" Then
                setheader1(medbilla5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = medbilla5
            End If
            If reporttext.Text = "vaccine" Then
                setheader(vaccinerep)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = vaccinerep
            End If
            If reporttext.Text = "rec" Then
                setheader(recreport)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = recreport
            End If
            If reporttext.Text = "reca5" Then
                setheader1(recreporta5)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = recreporta5
            End If
            If reporttext.Text = "receipta8" Then
                ' The A8 receipt still takes its margins from the A5 header row through
                ' setheader1.
                setheader1(ReceiptA8Page)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = ReceiptA8Page
            End If
            If reporttext.Text = "ipcasea4" Then
                setheader(iprptcase)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = iprptcase
            End If
            If reporttext.Text = "inpatient" Then
                setheader(inpatientreport)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = inpatientreport
            End If
            If reporttext.Text = "discharge" Then
                setheader(dischargerpt)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = dischargerpt
            End If

            ' These two keys match the reports that the investigator picker builds, so the header
            ' change applies to them as well.
            If reporttext.Text = "invest" Then
                setheader(invreporta4)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = invreporta4
            End If
            If reporttext.Text = "investa5" Then
                setheader1(invreporta5)
                Call CrystalReportViewer1_Load(e, e)

                CrystalReportViewer1.ReportSource = invreporta5
            End If
            If reporttext.Text = "proc" Then
                setheader(procreport)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = procreport
            End If
            If reporttext.Text = "follow" Then
                setheader(floprint)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = floprint
            End If
            If reporttext.Text = "appointment" Then
                setheader(aptprint)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = aptprint
            End If
            If reporttext.Text = "customreceipt" Then
                ' The custom and family receipts also use the A5 header settings.
                setheader1(CustomRecRpt)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = CustomRecRpt

            End If
            If reporttext.Text = "familyreceipt" Then
                setheader1(cashrece)
                Call CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.ReportSource = cashrece

            End If

            ' One refresh after the chosen branch redraws the viewer with the new source and
            ' margins.
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Unlike the other handlers, this one reports the error to the user instead of
            ' swallowing it.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
