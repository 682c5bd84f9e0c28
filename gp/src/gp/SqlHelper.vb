Imports System.Data.SqlClient
Imports System.Configuration
Imports System.IO
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace gp.vellenix.Data
''' <summary>
''' The program's data-access helper. Every screen makes its own instance; strCon is shared.
''' The members that return a value catch their own errors, write them to the file named by the
''' errorfile app setting and return an empty value; fillcombobox, cmbfill and ExecuteDataReader
''' let the error reach the caller.
''' </summary>
Public Class SqlHelper

    ''' <summary>
    ''' The connection string, from the ConnectionString app setting.
    ''' </summary>
    Public Shared strCon As String = ConfigurationManager.AppSettings("ConnectionString")

    ''' <summary>
    ''' This instance's own connection over strCon. It starts closed; callers open it when they
    ''' need it and may leave it open.
    ''' </summary>
    Public con As New SqlConnection(strCon)

    ''' <summary>
    ''' Runs sql and returns the value of column in row rowindex of table tableindex as text. No
    ''' such row, a NULL value or a failed query gives "".
    ''' </summary>
    Public Function getdata(ByVal sql As String, ByVal column As String, ByVal tableindex As Integer, ByVal rowindex As Integer) As String
        Try
            Dim ds As New DataSet
            Using da As New SqlDataAdapter(sql, strCon)
                da.Fill(ds)
            End Using
            If ds.Tables.Count > tableindex AndAlso ds.Tables(tableindex).Rows.Count > rowindex Then
                Return Convert.ToString(ds.Tables(tableindex).Rows(rowindex).Item(column))
            End If
        Catch ex As Exception
            SaveTextToFile("Error In getdata Of SqlHelper:" & ex.Message & " " & sql, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The first column of the first row as text; "" when there is no row, the value is NULL or
    ''' the query fails.
    ''' </summary>
    Public Function getsingle(ByVal sql As String) As String
        Dim value As Object = ExecuteScalarValue(strCon, sql)
        If value Is Nothing Then
            Return ""
        End If
        Return value.ToString
    End Function

    ''' <summary>
    ''' Same as getsingle.
    ''' </summary>
    Public Function getsvalue(ByVal sql As String) As String
        Return getsingle(sql)
    End Function

    ''' <summary>
    ''' Runs sql on connectionstring and returns the first column of the first row. No row, a NULL
    ''' value or a failed query gives Nothing, which reads as "" as text and 0 as a number.
    ''' </summary>
    Public Function ExecuteScalarValue(ByVal connectionstring As String, ByVal sql As String) As Object
        Try
            Using cn As New SqlConnection(connectionstring)
                Using cmd As New SqlCommand(sql, cn)
                    cn.Open()
                    Dim value As Object = cmd.ExecuteScalar()
                    If IsDBNull(value) Then
                        Return Nothing
                    End If
                    Return value
                End Using
            End Using
        Catch ex As Exception
            SaveTextToFile("Error In ExecuteScalarValue Of SqlHelper:" & ex.Message & " " & sql, ConfigurationManager.AppSettings("errorfile"), "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs sql and returns the number of rows it changed. With sqlcon (and trans) given, it runs
    ''' there; otherwise on a connection of its own over connectionstring. A failed statement
    ''' returns 0.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal connectionstring As String, ByVal sql As String, ByVal sqlcon As SqlConnection, ByVal trans As SqlTransaction) As Integer
        Try
            If sqlcon Is Nothing Then
                Using cn As New SqlConnection(connectionstring)
                    Using cmd As New SqlCommand(sql, cn)
                        cn.Open()
                        Return cmd.ExecuteNonQuery()
                    End Using
                End Using
            Else
                If sqlcon.State = ConnectionState.Closed Then
                    sqlcon.Open()
                End If
                Using cmd As New SqlCommand(sql, sqlcon, trans)
                    Return cmd.ExecuteNonQuery()
                End Using
            End If
        Catch ex As Exception
            SaveTextToFile("Error In ExecuteNonQuery Of SqlHelper:" & ex.Message & " " & sql, ConfigurationManager.AppSettings("errorfile"), "")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Runs sql and returns the number of rows it changed; 0 when it fails.
    ''' </summary>
    Public Function runquery(ByVal sql As String) As Integer
        Return ExecuteNonQuery(strCon, sql, Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Opens a connection of its own and returns a reader over sql. The connection closes with the
    ''' reader. A failure is written to the error file and thrown on to the caller.
    ''' </summary>
    Public Function ExecuteDataReader(ByVal connectionstring As String, ByVal sql As String) As SqlDataReader
        Dim cn As New SqlConnection(connectionstring)
        Try
            Dim cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Catch ex As Exception
            cn.Dispose()
            SaveTextToFile("Error In ExecuteDataReader Of SqlHelper:" & ex.Message & " " & sql, ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Fills a new DataSet with the rows of sql, in a table named tablename. A failed query
    ''' returns the DataSet without that table.
    ''' </summary>
    Public Function funselectstatement(ByVal sql As String, ByVal tablename As String) As DataSet
        Dim ds As New DataSet
        Try
            Using da As New SqlDataAdapter(sql, strCon)
                da.Fill(ds, tablename)
            End Using
        Catch ex As Exception
            SaveTextToFile("Error In funselectstatement Of SqlHelper:" & ex.Message & " " & sql, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Binds cmb to the rows of sql: valuemember is the value and displaymember the text shown.
    ''' </summary>
    Public Sub fillcombobox(ByVal sql As String, ByVal valuemember As String, ByVal displaymember As String, ByVal cmb As ComboBox)
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, strCon)
            da.Fill(dt)
        End Using
        cmb.DisplayMember = displaymember
        cmb.ValueMember = valuemember
        cmb.DataSource = dt
    End Sub

    ''' <summary>
    ''' Replaces the items of cmb with the first column of each row of sql.
    ''' </summary>
    Public Sub cmbfill(ByVal cmb As ComboBox, ByVal sql As String)
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, strCon)
            da.Fill(dt)
        End Using
        cmb.Items.Clear()
        For Each row As DataRow In dt.Rows
            cmb.Items.Add(row(0))
        Next
    End Sub

    ''' <summary>
    ''' True when table has a row whose column equals value. A failed query gives False.
    ''' </summary>
    Public Function checkexist(ByVal column As String, ByVal table As String, ByVal value As String) As Boolean
        Try
            Using cn As New SqlConnection(strCon)
                Using cmd As New SqlCommand("select count(*) from [" & table & "] where [" & column & "]=@value", cn)
                    cmd.Parameters.AddWithValue("@value", value)
                    cn.Open()
                    Return CInt(cmd.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            SaveTextToFile("Error In checkexist Of SqlHelper:" & ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' False once the trial gate (Form2) has locked this machine: it writes Enable=1 under
    ''' Software\gpplus when the trial has run out or the clock was set back, and only a valid
    ''' registration clears it. A registry that cannot be read also gives False.
    ''' </summary>
    Public Function checkvalidity() As Boolean
        Try
            Dim regkey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\gpplus")
            If regkey Is Nothing Then
                Return True
            End If
            Dim enable As String = regkey.GetValue("Enable", "").ToString
            regkey.Close()
            Return enable <> "1"
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True when email has the form name@domain.tld.
    ''' </summary>
    Public Function validateEmail(ByVal email As String) As Boolean
        Return Regex.IsMatch(email, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
    End Function

    ''' <summary>
    ''' Mails report as a PDF attachment to mailto, through the server named by the smtpserver and
    ''' smtpport app settings, from the mailfrom address; timeout is in seconds. The user is told
    ''' whether it went; a failure is also written to the error file.
    ''' </summary>
    Public Sub mailreport(ByVal report As ReportDocument, ByVal subject As String, ByVal mailto As String, ByVal timeout As Integer)
        Try
            Using mail As New MailMessage(ConfigurationManager.AppSettings("mailfrom"), mailto)
                mail.Subject = subject
                mail.Body = subject
                mail.Attachments.Add(New Attachment(report.ExportToStream(ExportFormatType.PortableDocFormat), subject & ".pdf"))
                Using smtp As New SmtpClient(ConfigurationManager.AppSettings("smtpserver"), CInt(ConfigurationManager.AppSettings("smtpport")))
                    smtp.Timeout = timeout * 1000
                    smtp.Send(mail)
                End Using
            End Using
            MsgBox("Mail sent successfully", MsgBoxStyle.Information, "Mail")
        Catch ex As Exception
            SaveTextToFile("Error In mailreport Of SqlHelper:" & ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
            MsgBox("Mail not sent: " & ex.Message, MsgBoxStyle.Critical, "Mail")
        End Try
    End Sub

    ''' <summary>
    ''' The physical address of this machine's first network card that has one, as hex digits
    ''' (e.g. 00155D012A3F); "" when there is none.
    ''' </summary>
    Public Function getmacid() As String
        Try
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                If nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                    Dim mac As String = nic.GetPhysicalAddress().ToString
                    If mac.Trim("0"c) <> "" Then
                        Return mac
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Appends strData, with the date and time, as a line to the file fullpath (a relative path is
    ''' taken from the program's folder). Returns False and puts the reason in errinfo when the
    ''' file cannot be written.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, ByVal fullpath As String, Optional ByRef errinfo As String = "") As Boolean
        Try
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fullpath), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strData & Environment.NewLine)
            Return True
        Catch ex As Exception
            errinfo = ex.Message
            Return False
        End Try
    End Function

End Class
End Namespace
