' Lets a user send a support request to a remote help database. On load the form checks for an
' internet connection through wininet, opens a SQL connection from the SupportConnectionString app
' setting, and fills the user name by decrypting a registry value. The shared connection field
' stays open for the life of the form. The send button uses it to insert the request, tagged with
' the first network card's MAC address, and it is disposed when the form closes. Painting draws a
' gradient whose end colour comes from a settings table.
Imports System.Data.SqlClient
Imports System.Net.NetworkInformation
Imports System.Data
Imports Microsoft.Win32
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports Gp.Encryption.Data

Namespace gp
Public Class help
    Dim objshelper As New vellenix.Data.SqlHelper
    Public con As New SqlConnection
    Dim networkcard() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces()
    ''' <summary>
    ''' Physical address of the first interface returned, read once when the form is constructed, as
    ''' hex digits with no separators.
    ''' </summary>
    Public netCard As String = networkcard(0).GetPhysicalAddress.ToString
    ''' <summary>
    ''' Key for Decrypt; a registry value only decrypts to a user name if it was encrypted with this
    ''' same key.
    ''' </summary>
    Dim key As New Encryption.Data("<encryption-key>")
    Private ConnectionStateString As String
    ''' <summary>
    ''' Returns True when the machine reports an internet connection and writes connection flags
    ''' into its first argument.
    ''' </summary>
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpSFlags As Integer, ByVal dwReserved As Integer) As Boolean

    ''' <summary>
    ''' Flag values the wininet call can report in its first argument; they are bits, so several can
    ''' be set at once.
    ''' </summary>
    Public Enum InetConnState
        modem = 1
        lan = 2
        proxy = 4
        ras = 16
        offline = 32
        configured = 64
    End Enum

    ''' <summary>
    ''' Releases the connection that help_Load opened and kept open for the send button.
    ''' </summary>
    Private Sub help_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con.Dispose()
        Me.Dispose()
    End Sub

    Private Sub help_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim ss As New Long
            ' Only the boolean result decides the branch; the flags written into ss are never
            ' examined.
            Dim st As Boolean = InternetGetConnectedState(ss, 0)
            If st = True Then
                con.ConnectionString = ConfigurationManager.AppSettings("SupportConnectionString")
                Try
                    con.Open()
                Catch ex As Exception
                    MsgBox("Sorry help server can not be reached, please try again later", MsgBoxStyle.Information, "Help")
                    Me.Close()
                    ' Return keeps checkuser from running on a form that is already closing.
                    Return
                End Try
                Call checkuser()
            Else
                If (MsgBox("Sorry help function can not work offline please connect internet first", MsgBoxStyle.Information, "Help")) = MsgBoxResult.Ok Then
                    Me.Close()
                End If
            End If
          
        Catch ex As Exception

        End Try
    End Sub

    Private Sub help_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The setting row with id 2 supplies an integer that FromArgb reads as the gradient's
            ' far-corner colour; if the lookup or conversion throws, the catch leaves the
            ' background unpainted.
            Dim brush2 As System.Drawing.Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush2, rect)
            brush2.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Try

        Catch ex As Exception

        End Try
    End Sub
    Public Function checkuser()
        Try
            Dim usercode As String = My.Computer.Registry.LocalMachine.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\gpplus\USERID")
            Dim regKey As Microsoft.Win32.RegistryKey
            regKey = Registry.LocalMachine.OpenSubKey("Software\\gpplus")
            ' If the gpplus key is absent, regKey is Nothing and the value stays empty, so Demo
            ' User is shown.
            Dim Value As String = ""
            If regKey IsNot Nothing Then
                Value = regKey.GetValue("USERID", "").ToString
                regKey.Close()
            End If
            ' When decryption throws, Decrypt returns Nothing, which VB compares as equal to "",
            ' so an unreadable value also shows Demo User.
            If Decrypt(Value) = "" Then
                txtusername.Text = "Demo User"
            Else
                txtusername.Text = Decrypt(Value)
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Treats the input as hex cipher text for Rijndael with the form's key and returns the plain
    ''' text, or Nothing on any failure.
    ''' </summary>
    Function Decrypt(ByVal hexstream As String)
        Try
            Dim symmetric As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)

            Dim encrypted As New Encryption.Data
            encrypted.Hex = hexstream
            Dim decrypted As Encryption.Data
            decrypted = symmetric.Decrypt(encrypted, key)
            Return decrypted.ToString
        Catch

        End Try
    End Function
    Private Sub txtrequest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrequest.TextChanged

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try

            ' A new request is stored with empty reply and status strings.
            Dim sqlstr As String = "INSERT INTO [gpsupport].[vellenix].[support]([username],[request],[replay],[date],[time],[contact],[macid],[status]) VALUES(@username,@request,'',@date,@time,@contact,@macid,'')"
            Dim cmd As New SqlCommand
            cmd = New SqlCommand(sqlstr, con)
            cmd.Parameters.AddWithValue("@username", txtusername.Text)
            cmd.Parameters.AddWithValue("@request", txtrequest.Text)
            ' The date text follows the current culture's short date format.
            cmd.Parameters.AddWithValue("@date", CStr(Now.Date))
            ' Hours and minutes are not zero-padded, so 9:05 is stored as "9:5".
            cmd.Parameters.AddWithValue("@time", Now.TimeOfDay.Hours & ":" & Now.TimeOfDay.Minutes)
            cmd.Parameters.AddWithValue("@contact", txtcontact.Text)
            cmd.Parameters.AddWithValue("@macid", netCard)
            ' Runs on the connection opened at load; any failure, including a closed connection,
            ' lands in the catch and shows the failure message.
            cmd.ExecuteNonQuery()
            MsgBox("Request send successfully. We will reply shortly")
        Catch ex As Exception
            MsgBox("Request could not be sent, please try again later", MsgBoxStyle.Exclamation, "Help")
        End Try
    End Sub

    Private Sub RecentComplaintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentComplaintToolStripMenuItem.Click
        Try
            recentcomp.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Empties the request, contact and reply fields, re-enables the send button and hides the
    ''' status label so a fresh request can be entered.
    ''' </summary>
    Public Function clear()
        Try
            txtreply.Text = ""
            txtcontact.Text = ""
            txtrequest.Text = ""
            status.Text = ""
            ButtonX1.Enabled = True
            status.Visible = False
        Catch ex As Exception

        End Try
    End Function
End Class
End Namespace
