Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The support requests sent from this machine through the help screen, newest first, with the
''' replies, over the help screen's connection to the support database.
''' </summary>
Public Class recentcomp

    ''' <summary>
    ''' Disposing on close means this instance cannot be shown again, so each opening of the support
    ''' list needs a new instance.
    ''' </summary>
    Private Sub recentcomp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub recentcomp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub recentcomp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The query runs only while a help screen is open, because it borrows that screen's
            ' connection and machine id. With none open the grid stays empty and nothing is
            ' reported.
            For Each f As Form In Application.OpenForms
                If TypeOf f Is help Then
                    Dim h As help = CType(f, help)
                    ' Rows are limited to this machine's id and ordered by id descending, so the
                    ' newest request comes first. Fill opens the borrowed connection if it is
                    ' closed and closes it again afterwards.
                    Dim da As New SqlDataAdapter("SELECT [date],[time],[request],[replay],[status] FROM [gpsupport].[vellenix].[support] WHERE macid=@macid ORDER BY id DESC", h.con)
                    da.SelectCommand.Parameters.AddWithValue("@macid", h.netCard)
                    Dim ds As New DataSet
                    da.Fill(ds)
                    dgvrequest.DataSource = ds.Tables(0)
                End If
            Next
        Catch ex As Exception
            ' A failed read, for example when the support database can't be reached, is shown as a
            ' message and leaves the grid unchanged.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
