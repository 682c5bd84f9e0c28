' When the no-header button is clicked, the form reads a top margin, rewrites the current user's
' rows in the reportheader table, then picks one of its report objects by the key in reporttext
' and shows it in the viewer. The table rows are selected by page ('A4' or 'A5') and by the user
' name taken from MDIMain.lbluname, and are written through the shared connection
' objsqlhelper.con. All database writes finish before any report is chosen, and each chosen report
' goes through setheader or setheader1 and a viewer reload before being assigned. The close button
' only closes the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Namespace gp
Partial Public Class frmprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty top-margin box stops everything with a prompt, and nothing is written. Any
    ''' exception, whether from parsing, SQL or report setup, ends up in one message box. The five
    ''' updates run as separate statements with no transaction, so a failure partway through leaves
    ''' the earlier updates in place.
    ''' </summary>
    Private Sub ButtonNoHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNoHeader.Click
        Try
            If TextBoxTop.Text <> "" Then
                ' Parsing uses the invariant culture, so a dot is always the decimal separator
                ' whatever the machine's locale, and "0.75" gives 0.75. Text that isn't a number
                ' throws and is reported by the Catch.
                Dim topm As Double = Double.Parse(TextBoxTop.Text, Globalization.CultureInfo.InvariantCulture)
                Dim sqlCmd As New SqlCommand
                Dim SqlStr As String
                ' The connection is opened only when its state is Closed, and it is left open
                ' afterwards for the later commands and other callers that share it.
                myConnection = objsqlhelper.con
                If myConnection.State = ConnectionState.Closed Then
                    myConnection.Open()
                End If
                ' Only rows matching both the page and this user change. If no row exists,
                ' ExecuteNonQuery affects zero rows and nothing reports it.
                SqlStr = "update reportheader set state='disable' where page='A4' and username=@username"
                sqlCmd = New SqlCommand(SqlStr, objsqlhelper.con)
                sqlCmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                sqlCmd.ExecuteNonQuery()
                SqlStr = "update reportheader set state='disable' where page='A5' and username=@username"
                sqlCmd = New SqlCommand(SqlStr, objsqlhelper.con)
                sqlCmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                sqlCmd.ExecuteNonQuery()
                ' Unlike the other updates, this one has no page filter, so bottomm becomes 0 on
                ' every row this user owns.
                SqlStr = "update reportheader set bottomm=0 where username=@username"
                sqlCmd = New SqlCommand(SqlStr, objsqlhelper.con)
                sqlCmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                sqlCmd.ExecuteNonQuery()
                SqlStr = "update reportheader set topm=@topm where page='A4' and username=@username"
                sqlCmd = New SqlCommand(SqlStr, objsqlhelper.con)
                ' The parameter is declared as Float so the parsed Double goes through as a number
                ' rather than being inferred from the value.
                sqlCmd.Parameters.Add("@topm", SqlDbType.Float).Value = topm
                sqlCmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                sqlCmd.ExecuteNonQuery()
                ' The A5 row gets the same top margin as the A4 row, so one entry sets both page
                ' sizes.
                SqlStr = "update reportheader set topm=@topm where page='A5' and username=@username"
                sqlCmd = New SqlCommand(SqlStr, objsqlhelper.con)
                sqlCmd.Parameters.Add("@topm", SqlDbType.Float).Value = topm
                sqlCmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                sqlCmd.ExecuteNonQuery()
                ' Keys are compared exactly and case-sensitively. Each key appears once, so at
                ' most one block runs. A4-style reports go through setheader, while A5 reports and
                ' keys such as receipta8, customreceipt and familyreceipt go through setheader1.
                ' In every block the order is the same: header setup first, then the viewer load
                ' handler, then the assignment of ReportSource.
                If reporttext.Text = "case" Then
                    setheader(rptcase)
                    ' The load handler is called directly, with the event args passed as both
                    ' sender and args.
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcase
                End If
                If reporttext.Text = "casenew" Then
                    setheader(rptcasenew)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcasenew
                End If
                If reporttext.Text = "blankcase" Then
                    setheader(rptblankcase)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptblankcase
                End If
                ' The key "blankcasea5" is all lowercase, unlike the report object's name, and
                ' must match reporttext exactly.
                If reporttext.Text = "blankcasea5" Then
                    setheader1(rptblankcaseA5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptblankcaseA5
                End If
                If reporttext.Text = "case3" Then
                    setheader(rptcase3)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcase3
                End If
                If reporttext.Text = "casea5" Then
                    setheader1(rptcasea5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcasea5
                End If
                If reporttext.Text = "fcasea5" Then
                    setheader1(frptcasea5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = frptcasea5
                End If
                If reporttext.Text = "casebill" Then
                    setheader(rptcase1)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcase1
                End If
                If reporttext.Text = "casebilla5" Then
                    setheader1(rptcasea51)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rptcasea51
                End If
                If reporttext.Text = "pres" Then
                    setheader(rpt)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rpt
                End If
                If reporttext.Text = "presa5" Then
                    setheader1(rpta5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rpta5
                End If
                If reporttext.Text = "presbill" Then
                    setheader(rpt1)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rpt1
                End If
                If reporttext.Text = "presbilla5" Then
                    setheader1(rpta51)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = rpta51
                End If
                If reporttext.Text = "medicinebilla4" Then
                    setheader(medbilla4)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = medbilla4
                End If
                If reporttext.Text = "medicinebilla5" Then
                    setheader1(medbilla5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = medbilla5
                End If
                If reporttext.Text = "vaccine" Then
                    setheader(vaccinerep)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = vaccinerep
                End If
                If reporttext.Text = "rec" Then
                    setheader(recreport)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = recreport
                End If
                If reporttext.Text = "reca5" Then
                    setheader1(recreporta5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = recreporta5
                End If
                ' This receipt report is routed through setheader1, the same path as the A5
                ' reports.
                If reporttext.Text = "receipta8" Then
                    setheader1(ReceiptA8Page)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = ReceiptA8Page
                End If
                If reporttext.Text = "invest" Then
                    setheader(invreporta4)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = invreporta4
                End If
                If reporttext.Text = "investa5" Then
                    setheader1(invreporta5)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = invreporta5
                End If
                If reporttext.Text = "proc" Then
                    setheader(procreport)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = procreport
                End If
                If reporttext.Text = "follow" Then
                    setheader(floprint)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = floprint
                End If
                If reporttext.Text = "appointment" Then
                    setheader(aptprint)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = aptprint
                End If
                ' Both receipt keys here use setheader1.
                If reporttext.Text = "customreceipt" Then
                    setheader1(CustomRecRpt)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = CustomRecRpt
                End If
                If reporttext.Text = "familyreceipt" Then
                    setheader1(cashrece)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = cashrece
                End If
                If reporttext.Text = "ipcasea4" Then
                    setheader(iprptcase)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = iprptcase
                End If
                ' The inpatient and discharge reports use setheader, the A4 path.
                If reporttext.Text = "inpatient" Then
                    setheader(inpatientreport)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = inpatientreport
                End If

                If reporttext.Text = "discharge" Then
                    setheader(dischargerpt)
                    CrystalReportViewer1_Load(e, e)
                    CrystalReportViewer1.ReportSource = dischargerpt
                End If

                ' The refresh runs even when no key matched. In that case the viewer redisplays
                ' whatever ReportSource it already had, now after the table changes.
                CrystalReportViewer1.RefreshReport()
            Else
                ' Reached only when the box is empty. Whitespace-only text passes the check and
                ' then fails in Double.Parse.
                MessageBox.Show("Please give top margin in inch")
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Any exception raised while closing is caught and discarded, so the user sees no error.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch exp As Exception

        End Try

    End Sub
End Class
End Namespace
