' Loads the three mail settings from the executable's configuration into the text boxes when the
' form opens, and writes them back on save. Saving checks the input first, then updates each key,
' adding any key missing from the file. It writes the file and reloads the appSettings section, so
' later reads in the running program see the new values without a restart.
Imports System.Configuration
Namespace gp
''' <summary>
''' The mail server the reports are mailed through: the smtpserver, smtpport and mailfrom app
''' settings that SqlHelper.mailreport reads at each mail.
''' </summary>
Public Class mailconfig

    Private Sub mailconfig_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub mailconfig_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub mailconfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtserver.Text = ConfigurationManager.AppSettings("smtpserver")
        txtport.Text = ConfigurationManager.AppSettings("smtpport")
        txtfrom.Text = ConfigurationManager.AppSettings("mailfrom")
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' Val turns non-numeric text into 0, so a port of "abc" or "" is refused, while "25x"
            ' passes as 25.
            If txtserver.Text.Trim = "" Or Val(txtport.Text) <= 0 Or txtfrom.Text.Trim = "" Then
                MsgBox("Please fill the server, port and address")
                Exit Sub
            End If
            Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' Each pair is key then value. The port is stored as a whole number: "587.6" gives Val
            ' 587.6 and CInt rounds it to 588.
            For Each kv As String() In New String()() {New String() {"smtpserver", txtserver.Text.Trim}, New String() {"smtpport", CInt(Val(txtport.Text)).ToString}, New String() {"mailfrom", txtfrom.Text.Trim}}
                ' An indexer lookup of a key absent from the file returns Nothing, so such a key
                ' is added rather than having its Value set.
                If config.AppSettings.Settings(kv(0)) Is Nothing Then
                    config.AppSettings.Settings.Add(kv(0), kv(1))
                Else
                    config.AppSettings.Settings(kv(0)).Value = kv(1)
                End If
            Next
            config.Save(ConfigurationSaveMode.Modified)
            ' Without this refresh, ConfigurationManager.AppSettings would keep serving its cached
            ' values until the next start.
            ConfigurationManager.RefreshSection("appSettings")
            MsgBox("Saved successfully", MsgBoxStyle.Information)
            Me.Close()
        Catch ex As Exception
            ' Any failure, such as a configuration file that can't be written, is shown here and
            ' leaves the form open.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
