' Loads patient, doctor, visit, medication, special and header rows into one typed dataset and
' shows them in a Crystal prescription report with a "submedi" subreport. On load, the form reads
' a doctor name from a file beside the executable and opens the helper's connection if it is
' closed. It then runs a series of selects through a single reused command and adapter. The
' patient and visit ids come from the text of Label1 and Visitid, which must parse as integers.
' The menu items set a medication filter and rerun the load to rebuild the report, and setheader
' then adjusts the top margin.
Imports System.Data.sql
Imports System.Data
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class Form4
    ''' <summary>
    ''' Helper that supplies the shared connection and the single-value lookups used by setheader.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    Private Sub Form4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Reused on every setheader call, so each of its four margins is reassigned before it is
    ''' applied.
    ''' </summary>
    Dim pm As New CrystalDecisions.Shared.PageMargins
    Public rpta5 As New prescribereporta5
    Private myConnection As SqlConnection
    Dim MyCommand As New SqlCommand
    Dim myDA As New SqlDataAdapter
    Dim myDS As New gpDataSet1
    ''' <summary>
    ''' WHERE clause appended to the tempmedication select; it is Nothing on first load, so every
    ''' row is read.
    ''' </summary>
    Dim intext As String

    Dim HEADERCHECK As Boolean
    Dim strdname As String
    Public flage As Boolean
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try
                ' If the file is missing, the exception is swallowed and strdname stays Nothing;
                ' the doctor query then matches on an empty string.
                strdname = IO.File.ReadAllText(Application.StartupPath & "\ddnm.dg")
            Catch ex As Exception

            End Try

            Try

                myConnection = objsqlhelper.con
                If myConnection.State = ConnectionState.Closed Then
                    myConnection.Open()
                End If

            Catch ex As Exception
            End Try

            ' Cleared first because the menu items rerun this method, and refilling without it
            ' would stack duplicate rows.
            myDS.Clear()
            MyCommand.Connection = myConnection
            ' CInt throws on non-numeric label text, and the outer Catch then shows the message
            ' and no report is bound.
            MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Label1.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand

            myDA.Fill(myDS, "PatientMast")

            MyCommand.CommandText = "SELECT * FROM DoctMast where name=@name"
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@name", If(strdname, ""))
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "DoctMast")

            MyCommand.CommandText = "SELECT * FROM Visitdetails WHERE id = " & CInt(Visitid.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "visitdetails")

            MyCommand.CommandText = "SELECT * FROM tempmedication " & intext
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "tempmedication")

            MyCommand.CommandText = "SELECT * FROM tempsp"
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "tempsp")

            'Prescription Header
            MyCommand.CommandText = "SELECT * FROM reportheader"
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "reportheader")
            ' The subreport is bound to the same dataset, so it reads from the same filled tables
            ' as the main report.
            rpta5.Subreports("submedi").SetDataSource(myDS)

            rpta5.SetDataSource(myDS)

            CrystalReportViewer1.ReportSource = rpta5
            ' Runs after ReportSource is set and before the refresh, so the viewer renders with
            ' the adjusted margins.
            setheader(rpta5)
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Function setheader(ByVal wrpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Try
            ' Letterhead settings decide the top margin only when the stored bottomm is "0";
            ' otherwise the report keeps its own margins.
            If objsqlhelper.getdata("Select bottomm from reportheader where id=1", "bottomm", 0, 0) = "0" Then
                ' The stored value is scaled by 1440 into twips, so a topm of 1.5 becomes 2160;
                ' the other three margins are copied from the report unchanged.
                pm.topMargin = objsqlhelper.getdata("Select topm from reportheader where id=1", "topm", 0, 0) * 1440
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightmargin = wrpt.PrintOptions.PageMargins.rightmargin
                pm.leftmargin = wrpt.PrintOptions.PageMargins.leftmargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightmargin = wrpt.PrintOptions.PageMargins.rightmargin
                pm.leftmargin = wrpt.PrintOptions.PageMargins.leftmargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If

        Catch ex As Exception

        End Try

    End Function
    Private Sub Form4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key value 27 is Escape, which closes the form.
        If e.KeyValue = 27 Then
            Me.Close()
        End If
    End Sub

    Private Sub InternalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternalToolStripMenuItem1.Click
        Try
            ' The value is compared against the ie column, so only internal medication rows are
            ' shown.
            intext = " Where ie='internal'"
            ' Rebuilds the whole dataset and report with the new filter, passing the event args as
            ' the sender.
            Form4_Load(e, e)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ExternalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternalToolStripMenuItem.Click
        Try
            intext = " Where ie='External'"
            Form4_Load(e, e)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub BothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothToolStripMenuItem.Click
        Try
            ' An empty filter removes the WHERE clause, so both kinds of medication rows are
            ' listed.
            intext = ""
            Form4_Load(e, e)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try

    End Sub
End Class
End Namespace
