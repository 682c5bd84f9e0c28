' Shows the current ConnectionString app setting for editing. Test opens a connection with the
' entered text to prove the database is reachable. Save repeats that test and, only when it
' passes, writes the value into every place in the executable's configuration that holds the
' database connection. No section is refreshed after saving, so code already running keeps its old
' connection string.
Imports System.Configuration
Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Points this program at the shared database of a multi-user setup: the connection string is
''' tested and written to the program's configuration (the ConnectionString app setting and My.Settings'
''' gpConnectionString, both of its places), and used from the next start.
''' </summary>
Public Class multiuserutility

    Private Sub multiuserutility_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub multiuserutility_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub multiuserutility_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ConfigurationManager.AppSettings("ConnectionString")
    End Sub

    Function testconnection() As Boolean
        Try
            ' Using closes the connection right after it opens. Any failure, including an empty or
            ' malformed string, is shown and yields False.
            Using con As New SqlConnection(TextBox1.Text.Trim)
                con.Open()
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Private Sub btntest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntest.Click
        If testconnection() Then MsgBox("Connection establish successfully", MsgBoxStyle.Information)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' Testing first means a database that can't be reached is never saved.
            If Not testconnection() Then Exit Sub
            Dim value As String = TextBox1.Text.Trim
            Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' The ConnectionString key must already exist in appSettings. Otherwise this lookup is
            ' Nothing, the assignment throws, the error is shown below, and nothing is saved.
            config.AppSettings.Settings("ConnectionString").Value = value
            ' The connection-strings entry and the application setting are updated only when the
            ' file has them.
            If config.ConnectionStrings.ConnectionStrings("My.MySettings.gpConnectionString") IsNot Nothing Then
                config.ConnectionStrings.ConnectionStrings("My.MySettings.gpConnectionString").ConnectionString = value
            End If
            Dim settings As ClientSettingsSection = TryCast(config.GetSection("applicationSettings/My.MySettings"), ClientSettingsSection)
            If settings IsNot Nothing AndAlso settings.Settings.Get("gpConnectionString") IsNot Nothing Then
                ' Application settings keep their value as an XML element, so its inner text is
                ' replaced with the new string.
                settings.Settings.Get("gpConnectionString").Value.ValueXml.InnerText = value
            End If
            ' Modified writes back only the changed settings.
            config.Save(ConfigurationSaveMode.Modified)
            MsgBox("Saved. The program uses this database from its next start.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
