' Lists the receipts whose visit date matches today's date in a grid and, when a row is clicked,
' shows that receipt as a Crystal report. Load opens the helper's shared connection and calls
' getdata, and the refresh button repeats that call. A cell click stores the receipt number in a
' field and calls fillreport. fillreport packs the receipt, its details, the per-user header,
' image and footer, and the doctor, patient and currency tables into one DataSet, binds it to the
' report, and has setheader adjust the top margin. Most failures are swallowed silently; only the
' click path and fillreport show a message box.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Namespace gp
Public Class todayreceipt
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Supplies the connection con that getdata and fillreport share (fillreport through
    ''' myconnection), plus the single-value lookups used in setheader.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' The same DataSet is reused for every click, so fillreport clears it first; otherwise the
    ''' previous receipt's rows would pile up in the same named tables.
    ''' </summary>
    Dim myDS As New DataSet
    Dim myda As New SqlDataAdapter
    ''' <summary>
    ''' One report instance lives for the form's lifetime and gets a fresh data source on each
    ''' click.
    ''' </summary>
    Dim rpt As New todayreceiptrpt
    Dim myconnection As New SqlConnection
    Dim mycommand As New SqlCommand
    ''' <summary>
    ''' Set on each cell click; fillreport reads vno as the receipt number parameter.
    ''' </summary>
    Dim pid, vno, TDAT As String
    Dim selectedrow1 As Integer
    ''' <summary>
    ''' Filled from scratch in setheader on every call before being applied, so no margin carries
    ''' over from a previous receipt.
    ''' </summary>
    Dim pm As New CrystalDecisions.Shared.PageMargins
    Public intext As String
    ''' <summary>
    ''' Disposing on close frees the form's grid, viewer and report; any error during disposal is
    ''' ignored.
    ''' </summary>
    Private Sub todayreceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form, which then raises FormClosed and disposes it.
    ''' </summary>
    Private Sub todayreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub todayreceipt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try
                ' A failed open is ignored so the form still loads; getdata tries to open the same
                ' connection again.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
            Catch ex As Exception

            End Try
            ' The caption uses the same day-first pattern that getdata sends as the visit date.
            Text = "Today's Date:" + Now.ToString("dd/MM/yyyy")

            getdata()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch: it queries today's receipts, newest receipt number first,
    ''' and copies four columns into matching grid cells row by row. Any error leaves the grid as
    ''' far as it got.
    ''' </summary>
    Function getdata()
        Try
            myconnection = objsqlhelper.con
            If myconnection.State = ConnectionState.Closed Then
                myconnection.Open()
            End If
            Dim myda1 As New SqlDataAdapter
            Dim myds1 As New DataSet
            ' The date goes in as text, so matching depends on visitdate in the view having the
            ' same two-digit day, two-digit month, four-digit year form.
            Dim today As String = Now.ToString("dd/MM/yyyy")
            myda1 = New SqlDataAdapter("Select * from Viewtodayreceipt where visitdate=@visitdate order by receiptno desc", objsqlhelper.con)
            myda1.SelectCommand.Parameters.AddWithValue("@visitdate", today)
            myds1.Clear()
            myda1.Fill(myds1)
            ' Clearing first keeps grid row i aligned with result row i and stops refreshes from
            ' duplicating rows.
            dgvtoday.Rows.Clear()
            ' With no matching receipts, Count - 1 is -1, the loop never runs, and the grid stays
            ' empty.
            For i As Integer = 0 To myds1.Tables(0).Rows.Count - 1
                dgvtoday.Rows.Add()
                dgvtoday.Rows(i).Cells("receiptno").Value = myds1.Tables(0).Rows(i).Item("receiptno")
                dgvtoday.Rows(i).Cells("patientid").Value = myds1.Tables(0).Rows(i).Item("Patientid")
                dgvtoday.Rows(i).Cells("patientname").Value = myds1.Tables(0).Rows(i).Item("PatientName")
                dgvtoday.Rows(i).Cells("amount").Value = myds1.Tables(0).Rows(i).Item("totalamount")
            Next
        Catch ex As Exception
        End Try
    End Function

    Private Sub dgvtoday_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtoday.CellClick
        Try
            ' CurrentRow is the row just clicked, so a click on any cell, header row aside,
            ' selects that row's receipt.
            selectedrow1 = dgvtoday.CurrentRow.Index()

            pid = dgvtoday.CurrentRow.Cells("Patientid").Value
            vno = dgvtoday.CurrentRow.Cells("receiptno").Value
            ' TDAT always takes today's date, the same date the grid was filtered by.
            Dim today As String = Now.ToString("dd/MM/yyyy")
            TDAT = today
            fillreport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs eight queries in order through one shared command and adapter, filling a named table
    ''' per query, then binds the set to the report and refreshes the viewer. The order matters only
    ''' in that every fill must finish before SetDataSource.
    ''' </summary>
    Function fillreport()
        Try
            myDS.Clear()
            mycommand.Connection = myconnection
            ' Both parameters stay attached for all eight queries; queries without a matching
            ' placeholder simply leave them unused.
            mycommand.Parameters.Clear()
            mycommand.Parameters.AddWithValue("@receiptno", vno)
            ' The user name shown in the main window selects which header, header image and footer
            ' rows belong to this user.
            mycommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            mycommand.CommandText = "SELECT * FROM Viewtodayreceipt WHERE receiptno = @receiptno"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            ' The table name given to each Fill is the name the report sees once the set is passed
            ' to SetDataSource.
            myda.Fill(myDS, "Viewtodayreceipt")
            mycommand.CommandText = "SELECT * FROM receiptdetails where receiptno=@receiptno"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "receiptdetails")
            ' Only A5 header rows are loaded, the same page size setheader looks up.
            mycommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@username"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "reportheader")
            mycommand.CommandText = "SELECT * FROM headerimg where username=@username"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "headerimg")
            mycommand.CommandText = "SELECT * FROM footer where username=@username"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "footer")
            ' The doctor, patient and currency tables are loaded whole, with no filter.
            mycommand.CommandText = "SELECT * FROM DoctMast"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "DoctMast")
            mycommand.CommandText = "SELECT * FROM PatientMast"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "PatientMast")
            mycommand.CommandText = "SELECT * FROM currency"
            mycommand.CommandType = CommandType.Text
            myda.SelectCommand = mycommand
            myda.Fill(myDS, "currency")
            rpt.SetDataSource(myDS)
            CrystalReportViewer1.ReportSource = rpt
            ' Margins are set after the report is attached but before RefreshReport, so the
            ' refreshed view uses them.
            setheader(rpt)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' If the user's A5 header row has state "disable", the top margin becomes topm times 1440,
    ''' which converts inches to twips (topm 1.5 gives 2160), and the other three margins are kept.
    ''' Otherwise all four current margins are reapplied unchanged. Errors leave the margins as they
    ''' were.
    ''' </summary>
    Function setheader(ByVal wrpt As ReportDocument)
        Try
            ' Single quotes are doubled because the name is pasted into SQL string literals below.
            Dim uname As String = MDIMain.lbluname.Text.Replace("'", "''")
            If objsqlhelper.getdata("Select state from reportheader where page='A5' and username='" + uname + "'", "state", 0, 0) = "disable" Then
                pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where page='A5' and username='" + uname + "'", "topm", 0, 0) * 1440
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


    ''' <summary>
    ''' Reloads only the grid; the report on display stays until another row is clicked.
    ''' </summary>
    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        Try
            getdata()
        Catch ex As Exception

        End Try
    End Sub
End Class

''' <summary>
''' Report bound to the embedded todayreceiptrpt.rpt resource; its setters discard any assigned
''' value, so the resource names cannot be changed.
''' </summary>
Public Class todayreceiptrpt
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "todayreceiptrpt.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.todayreceiptrpt.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each section property returns ReportDefinition.Sections by fixed position, from 0 here to 10
    ''' for the page footer, and is hidden from the designer and serialization. Adding or reordering
    ''' sections in the report file shifts which section each property returns.
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property ReportHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property ReportHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property ReportHeaderSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), _
       DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10 is the last of the eleven positions exposed.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

End Class
End Namespace
