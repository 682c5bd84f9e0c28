' Shows a Crystal Reports viewer filled from the habit4_graph row whose id is 1. On load it takes
' the connection from objsqlhelper, opens it if closed, fills the typed dataset through the
' adapter and binds it to the report, showing any error in a message box. Escape closes the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Namespace gp
Public Class habitgraph_repot


    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper

    Dim pm As PageMargins = New PageMargins

    Public rpt As habit_graph_cristal = New habit_graph_cristal

    Dim myConnection As SqlConnection
    Dim MyCommand As New SqlCommand()
    Dim myDA As New SqlDataAdapter()
    Dim myDS As New gpDataSet1

    Private Sub habitgraph_repot_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub habitgraph_repot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Key code 27 is Escape.
        If e.KeyValue = 27 Then
            Me.Close()
        End If

    End Sub


    Private Sub habitgraph_repot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'IF CONNECTION CLOSED THEN OPEN IT


        Try

            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Without an open connection the query below is skipped and the viewer stays empty.
            Exit Sub

        End Try

        Try

            ' Fill adds rows to what the dataset already holds, so it is emptied first.
            myDS.Clear()
            MyCommand.Connection = myConnection

            MyCommand.CommandText = "SELECT * FROM habit4_graph WHERE id = 1"
            MyCommand.CommandType = CommandType.Text

            myDA.SelectCommand = MyCommand
            ' The table name passed here decides which dataset table receives the rows that the
            ' report reads.
            myDA.Fill(myDS, "habit4_graph")

            rpt.SetDataSource(myDS)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

End Class
End Namespace
