' Previews a Crystal report of header image and footer rows for the user selected in
' headerfooter's ComboBoxUser. On load, one command and one adapter are reused to fill two named
' tables, footer and headerimg, into a single DataSet. That DataSet becomes the data source of a
' preview report shown in the viewer. The helper's shared connection is opened for the fills and
' closed again afterwards.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Namespace gp
Public Class FormImageReportPreview
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim myConnection As SqlConnection
    Dim MyCommand As New SqlCommand
    Dim myDA As New SqlDataAdapter
    Dim myDS As New DataSet
    Dim labreport As New preview
    Dim pm As New CrystalDecisions.Shared.PageMargins
    Public which As String

    Private Sub FormImageReportPreview_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormImageReportPreview_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormImageReportPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            myDS.Clear()
            MyCommand.Connection = myConnection
            ' Parameters are cleared before each query because adding a second @username to the
            ' same command would make the statement fail.
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@username", gp.headerfooter.ComboBoxUser.Text)
            MyCommand.CommandText = "select * from footer where username=@username"
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            ' Each Fill names its target table, so the two results stay separate tables within one
            ' DataSet.
            myDA.Fill(myDS, "footer")
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@username", gp.headerfooter.ComboBoxUser.Text)
            MyCommand.CommandText = "select * from headerimg where username=@username"
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "headerimg")
            labreport.SetDataSource(myDS)
            Me.CrystalReportViewer1.ReportSource = labreport
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the shared helper connection whether loading succeeds or fails, even
            ' if the connection was already open before.
            If myConnection IsNot Nothing Then myConnection.Close()
        End Try
    End Sub
End Class
End Namespace
